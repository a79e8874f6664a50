''' <summary>
''' Edits one withholding-payment form record and the payee it points to, for an annual, informative
''' or IEL tax return. The constructor that takes an ID loads a stored record through LoadData; the
''' other constructor seeds blank payee, form and account rows. SaveData runs ValidateData and then
''' writes the payee before the form. That order lets the RowChanged handlers read the new payee's
''' identity and copy it into the form row. CloseForm asks about unsaved changes and runs on
''' Validating and on Cancel. OnSaveData is raised only when the SSN or name changed, and OnDeleted
''' after a delete.
''' </summary>
Public Class frmF4806B_v11
    ''' <summary>
    ''' Held as Object because it can be any of three return classes. The constructors cast it by
    ''' host type, and it is later passed to TaxReturnContainer and frmBankAccounts.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Only the IEL branch of the constructors sets this from the UI culture, so the other hosts
    ''' always get English text from GetTextLanguage.
    ''' </summary>
    Dim ENGLanguage As Boolean = True
    ''' <summary>
    ''' True only from the record-less constructor until a successful SaveData or LoadData. It picks
    ''' which duplicate checks ValidateData runs and whether a missing bank account is an error or
    ''' only pending.
    ''' </summary>
    Dim NewForm As Boolean = False
    ''' <summary>
    ''' Set by ValidateData. After a save, btnSave_Click reads it to choose between the success
    ''' message and an error on the bank-account button.
    ''' </summary>
    Dim BankAccountPending As Boolean = True
    Dim Utilities As New VALRENO.Utilities.Functions
    Public theF4806XID As Integer 'Used to store the ID in the Witholding Payment Table
    Dim thePayeeID As Integer 'Used to store the ID in the Payee Table
    ''' <summary>
    ''' Copied from the loaded row. When True, LoadData locks the fields and btnDelete_Click does
    ''' nothing.
    ''' </summary>
    Dim Efiled As Boolean = False
    ''' <summary>
    ''' Written into new form rows and passed to CheckIfFormExists, so the duplicate check only
    ''' counts forms of this same type.
    ''' </summary>
    Dim ThisFormF4806XType As String = "3"
    Dim FormDeleted As Boolean = False

    ''' <summary>
    ''' Raised after a save only when the SSN or name differs from the values captured in LoadData.
    ''' </summary>
    Public Event OnSaveData()
    ''' <summary>
    ''' Raised only when DeleteForm returns without throwing, before this control is disposed.
    ''' </summary>
    Public Event OnDeleted()

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

#Region "Function Load the Form"
    ''' <summary>
    ''' Opens an existing record. The ID is stored before LoadData because LoadData reads
    ''' theF4806XID. The host's entity-selection event is wired to LoadData so the record is read
    ''' again when the selection changes.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        theF4806XID = F4806XID
        TaxReturn = theTaxReturn
        ' The host type decides which return class TaxReturn is cast to for its connection and
        ' entity ID.
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then

            With CType(theTaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            ' TwoLetterISOLanguageName gives the culture's language, so "en" and "en-US" select
            ' English; other languages give the Spanish texts.
            ENGLanguage = IIf(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        End If
        ' LoadData runs before the styling below. It also sets NewForm back to False and shows
        ' btnPrint.
        LoadData()
        Font = My.Settings.DefaultFont
        ForeColor = My.Settings.DefaultForeColor
        BackColor = My.Settings.DefaultBackgroundColor
        ' IEL hosts keep the designer's header colours, hide CustomPanel3, and switch the headers
        ' to Spanish when the culture is not English.
        If MyHostType <> ReturnType.IEL Then

            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        Else
            CustomPanel3.Visible = False
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            If Not ENGLanguage Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION"
            End If
        End If

        ' The RowChanged handlers are attached only after the first load, so rows filled by
        ' LoadData above do not reach them.
        AddHandler Me.DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler Me.DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange
    End Sub
    ''' <summary>
    ''' Starts a new record. LoadData is not called here, so this constructor assigns the adapter
    ''' connections itself. It also adds one blank row to each table, which gives every binding
    ''' source a current row for the controls to edit.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        NewForm = True
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then

            With CType(theTaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData

        Else
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            ENGLanguage = IIf(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        If MyHostType <> ReturnType.IEL Then

            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        Else
            ' Printing is hidden for a new IEL form. SaveData shows the button again after the
            ' first successful save.
            Me.btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CustomPanel3.Visible = False
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            If Not ENGLanguage Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS NO SUJETOS A RETENCION"
            End If
        End If

        ' These connections are set here because LoadData, which sets them for stored records,
        ' does not run.
        TblPayeesTableAdapter.Connection = Connection
        TblF4806XTableAdapter.Connection = Connection
        TblPayeesAcctsTableAdapter.Connection = Connection

        '' ****** Payee ******
        Dim newdataRowPayee As dsClientData.tblPayeesRow
        ' PayeeID is not set, so the column default stays. At commit, tblPayeesRowChange swaps in
        ' the database identity only when that value is zero or less.
        newdataRowPayee = DsClientData.tblPayees.NewtblPayeesRow
        newdataRowPayee.EntityID = EntityID
        newdataRowPayee.Citizenship = 1
        newdataRowPayee.Engaged = True
        newdataRowPayee.ImportID = 0
        newdataRowPayee.PayeeActive = True
        newdataRowPayee.Residency = 1
        newdataRowPayee.TypeOfBusiness = 1
        newdataRowPayee.TypeOfEntity = 0
        newdataRowPayee.TypeOfWithholding = 1
        newdataRowPayee.CreatedDateTime = Date.Now
        DsClientData.tblPayees.AddtblPayeesRow(newdataRowPayee)

        '' ****** 4806X ******
        Dim newdataRowF4806X As dsClientData.tblF4806XRow
        ' The row gets this form's type code and the entity of the current return.
        newdataRowF4806X = DsClientData.tblF4806X.NewtblF4806XRow
        newdataRowF4806X.F4806XType = ThisFormF4806XType
        newdataRowF4806X.EntityID = EntityID
        ' Zero makes tblF4806XRowChange treat the row as new on commit and read its identity.
        newdataRowF4806X.F4806XID = 0
        DsClientData.tblF4806X.AddtblF4806XRow(newdataRowF4806X)

        ''****** tblPayeesAccts ******
        ' Clear any prior entries
        DsClientData.tblPayeesAccts.Clear()
        Dim newdataRowPayeesAccts As dsClientData.tblPayeesAcctsRow
        ' This placeholder with AcctID 0 and an empty number is the "no account" choice.
        ' ValidateData treats a SelectedValue of 0 as no account.
        newdataRowPayeesAccts = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
        newdataRowPayeesAccts.AcctID = 0
        newdataRowPayeesAccts.AcctNumber = ""
        newdataRowPayeesAccts.PayeeID = 0
        DsClientData.tblPayeesAccts.Rows.Add(newdataRowPayeesAccts)
        ' AcceptChanges marks the placeholder Unchanged. The IsNew default is set afterwards, so
        ' only rows created later start with IsNew True.
        DsClientData.tblPayeesAccts.AcceptChanges()
        DsClientData.tblPayeesAccts.IsNewColumn.DefaultValue = True

        AddHandler Me.DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler Me.DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange

        ' There is no stored record to delete yet. SaveData makes the button visible after the
        ' first save.
        btnDelete.Visible = False
    End Sub
#End Region
#Region "User Control Close"
    ''' <summary>
    ''' Handles Validating. Cancelling keeps focus on the control when the
    ''' user cancels the prompt or the save fails.
    ''' </summary>
    Private Sub frmF4806B_v11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Validating
        If Not CloseForm() Then e.Cancel = True
    End Sub
#End Region
    ''' <summary>
    ''' Lets the host point this editor at another record. The ID is set first because LoadData
    ''' reads it.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub
    ''' <summary>
    ''' Reads the payee ID for the form, rebuilds the account list with the placeholder first, fills
    ''' the form and payee rows, and keeps the original SSN and name. It then locks or unlocks the
    ''' inputs by the EFiled flag and sets the SSN mask. Any exception goes to ErrorHandler, and the
    ''' controls keep whatever the load had reached.
    ''' </summary>
    Private Sub LoadData()
        Try
            btnPrint.Visible = True
            NewForm = False
            TblPayeesTableAdapter.Connection = Connection
            TblF4806XTableAdapter.Connection = Connection
            TblPayeesAcctsTableAdapter.Connection = Connection

            ' The payee ID is read first because both the account fill and the payee fill are
            ' keyed on it.
            thePayeeID = TblF4806XTableAdapter.GetPayeeIDByForm(theF4806XID)

            ClearErrors()
            DsClientData.tblPayeesAccts.Clear()


            Dim newdataRowPayeesAccts As dsClientData.tblPayeesAcctsRow
            newdataRowPayeesAccts = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
            newdataRowPayeesAccts.AcctID = 0
            newdataRowPayeesAccts.AcctNumber = ""
            newdataRowPayeesAccts.PayeeID = 0

            DsClientData.tblPayeesAccts.Rows.Add(newdataRowPayeesAccts)
            ' With ClearBeforeFill off, Fill appends after the placeholder instead of wiping it,
            ' so the 0 entry stays in the list.
            TblPayeesAcctsTableAdapter.ClearBeforeFill = False
            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)

            TblF4806XTableAdapter.FillByFormID(DsClientData.tblF4806X, theF4806XID)


            ' Current is the row FillByFormID just brought in. If no row matched, Current is
            ' Nothing and the cast throws into the Catch below.
            Dim theCurrentRowF4806X As dsClientData.tblF4806XRow = CType(CType(TblF4806XBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XRow)
            TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, thePayeeID)

            Dim theCurrentRowPayee As dsClientData.tblPayeesRow = CType(CType(TblPayeesBindingSource.Current, DataRowView).Row, dsClientData.tblPayeesRow)
            ' These originals are compared with the text boxes after a save to decide whether
            ' OnSaveData is raised.
            OriginalSocialSecurity = theCurrentRowPayee.SocialSecurityNo
            OriginalName = theCurrentRowPayee.Name

            Efiled = theCurrentRowF4806X.EFiled
            ' For an e-filed form, the payee and amount fields for boxes 1 to 9 become read-only,
            ' and the account combo and delete button are disabled.
            If theCurrentRowF4806X.EFiled Then
                SocialSecurityNoTextBox.ReadOnly = True
                NameTextBox.ReadOnly = True
                PayeeAddress1TextBox.ReadOnly = True
                PayeeAddress2TextBox.ReadOnly = True
                PayeeCityTextBox.ReadOnly = True
                PayeeStateTextBox.ReadOnly = True
                PayeeZipTextBox.ReadOnly = True
                AcctNumberComboBox.Enabled = False

                F4806Paid01NumericTextBox.ReadOnly = True
                F4806Paid02NumericTextBox.ReadOnly = True
                F4806Paid03NumericTextBox.ReadOnly = True
                F4806Paid04NumericTextBox.ReadOnly = True
                F4806Paid05NumericTextBox.ReadOnly = True
                F4806Paid06NumericTextBox.ReadOnly = True
                F4806Paid07NumericTextBox.ReadOnly = True
                F4806Paid08NumericTextBox.ReadOnly = True
                F4806Paid09NumericTextBox.ReadOnly = True
                F4806With01NumericTextBox.ReadOnly = True
                F4806With02NumericTextBox.ReadOnly = True
                F4806With03NumericTextBox.ReadOnly = True
                F4806With04NumericTextBox.ReadOnly = True
                F4806With05NumericTextBox.ReadOnly = True
                F4806With06NumericTextBox.ReadOnly = True
                F4806With07NumericTextBox.ReadOnly = True
                F4806With08NumericTextBox.ReadOnly = True
                F4806With09NumericTextBox.ReadOnly = True

                btnDelete.Enabled = False
            Else
                SocialSecurityNoTextBox.ReadOnly = False
                NameTextBox.ReadOnly = False
                PayeeAddress1TextBox.ReadOnly = False
                PayeeAddress2TextBox.ReadOnly = False
                PayeeCityTextBox.ReadOnly = False
                PayeeStateTextBox.ReadOnly = False
                PayeeZipTextBox.ReadOnly = False
                AcctNumberComboBox.Enabled = True
                F4806Paid01NumericTextBox.ReadOnly = False
                F4806Paid02NumericTextBox.ReadOnly = False
                F4806Paid03NumericTextBox.ReadOnly = False
                F4806Paid04NumericTextBox.ReadOnly = False
                F4806Paid05NumericTextBox.ReadOnly = False
                F4806Paid06NumericTextBox.ReadOnly = False
                F4806Paid07NumericTextBox.ReadOnly = False
                F4806Paid08NumericTextBox.ReadOnly = False
                F4806Paid09NumericTextBox.ReadOnly = False
                F4806With01NumericTextBox.ReadOnly = False
                F4806With02NumericTextBox.ReadOnly = False
                F4806With03NumericTextBox.ReadOnly = False
                F4806With04NumericTextBox.ReadOnly = False
                F4806With05NumericTextBox.ReadOnly = False
                F4806With06NumericTextBox.ReadOnly = False
                F4806With07NumericTextBox.ReadOnly = False
                F4806With08NumericTextBox.ReadOnly = False
                F4806With09NumericTextBox.ReadOnly = False

                btnDelete.Enabled = True
            End If
            ' Both masks hold nine digits, which ValidateData requires. With business type 1,
            ' "123-45-6789" shows with dashes, and Text returns "123456789" once literals are
            ' excluded.
            If theCurrentRowPayee.TypeOfBusiness = 1 Then
                SocialSecurityNoTextBox.Mask = "000-00-0000"
            Else
                SocialSecurityNoTextBox.Mask = "00-0000000"
            End If
            SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
            SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row

        Catch ex As Exception
            ErrorHandler(ex)
            Exit Sub
        End Try

    End Sub
#Region "Function Save Data"
    Private Sub tblPayeesRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

        ' Fields of deleted or detached rows cannot be read through the current version, so those
        ' rows are skipped.
        If e.Row.RowState <> DataRowState.Deleted And _
            e.Row.RowState <> DataRowState.Detached Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) <= 0 Then
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", TblPayeesTableAdapter.Connection)
                Dim ID As Long = cmd.ExecuteScalar
                e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) = ID
                ' Writing the ID made the row Modified again. Accepting the change stops the next
                ' Update from sending it. The RowChanged event this raises sees an ID above 0 and
                ' stops there.
                e.Row.AcceptChanges()
                thePayeeID = ID
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the form row. The identity it reads becomes theF4806XID, which printing,
    ''' deleting and reloading use.
    ''' </summary>
    Private Sub tblF4806XRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

        If e.Row.RowState <> DataRowState.Deleted And _
            e.Row.RowState <> DataRowState.Detached Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) <= 0 Then
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", TblF4806XTableAdapter.Connection)
                Dim ID As Long = cmd.ExecuteScalar
                e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) = ID
                e.Row.AcceptChanges()
                theF4806XID = ID
            End If
        End If
    End Sub

    ''' <summary>
    ''' The order is validate, write the payee, copy thePayeeID into the form row, then write the
    ''' form. It returns False on a validation failure or an adapter error, after showing a message.
    ''' On success it shows Delete and Print and clears NewForm.
    ''' </summary>
    Private Function SaveData() As Boolean
        If Not ValidateData() Then
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Por favor revise todos los puntos de exclamación."), , My.Settings.MsgBoxTitle)

            Return False
        End If

        ' EndEdit pushes control edits still pending in the binding source into the row before
        ' Update reads it.
        TblPayeesBindingSource.EndEdit()
        Try
            TblPayeesTableAdapter.Update(DsClientData.tblPayees)
        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        End Try


        Dim theCurrentRowF4806X As dsClientData.tblF4806XRow
        theCurrentRowF4806X = CType(CType(TblF4806XBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XRow)
        ' The payee is written first because a new payee only has an ID after its insert, when
        ' tblPayeesRowChange sets thePayeeID.
        theCurrentRowF4806X.PayeeID = thePayeeID
        TblF4806XBindingSource.EndEdit()

        Try
            TblF4806XTableAdapter.Update(DsClientData.tblF4806X)
        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        End Try
        btnDelete.Visible = True
        btnPrint.Visible = True
        NewForm = False
        Return True

    End Function
    ''' <summary>
    ''' Checks every field and sets each control's error text, where an empty text clears the icon.
    ''' It counts the errors and returns True only when the count is zero. It can also ask the user
    ''' about the bank account, tick BankAnswerCheckBox, and it sets BankAccountPending.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim errorCount As Integer = 0
        'Payee Info
        Dim tmp As String = ""

        ' Text holds digits only, because the mask format excludes literals. "12345" fails the
        ' nine-digit length and gets the incomplete message.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")

        ElseIf SocialSecurityNoTextBox.Text.Length <> 9 Then
            errorCount += 1
            tmp = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El seguro social está incompleto.")

        ElseIf SocialSecurityNoTextBox.Text.Length = 9 Then
            If Not ValidSSN(SocialSecurityNoTextBox.Text) Then
                errorCount += 1
                tmp = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido..")
            End If

        End If

        ' New form with an editable SSN: the SSN must not exist for another payee of the entity.
        ' New form with a read-only SSN, after the import in SocialSecurityNoTextBox_Validating:
        ' no form of this type may have the same payee and account. A result holding any value,
        ' even 0, counts as a duplicate; Nothing means none.
        If NewForm Then

            If Not SocialSecurityNoTextBox.ReadOnly Then
                Dim theCount As Integer?
                ' An exception from the lookup is swallowed and leaves theCount as Nothing, so no
                ' duplicate error is reported.
                Try
                    theCount = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                Catch
                End Try

                If theCount.HasValue Then

                    errorCount += 1
                    tmp = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")

                End If
            Else
                Dim theCount As Integer? = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)

                If theCount.HasValue Then
                    errorCount += 1
                    tmp = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        Else
            ' For a stored form, the SSN check also excludes this form's own ID. The
            ' form-duplicate check only runs when no SSN duplicate is found.
            Dim theCount As Integer?
            Try
                theCount = TblPayeesTableAdapter.CheckIfSSNExistsExcludeID(SocialSecurityNoTextBox.Text, thePayeeID, EntityID, theF4806XID)
            Catch
            End Try
            If theCount.HasValue Then
                errorCount += 1
                tmp = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
            Else
                Dim theCountForm As Integer? = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)
                If theCountForm.HasValue Then
                    errorCount += 1
                    tmp = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        End If
        ' tmp holds only the last message set above, so when several checks fail, the icon shows
        ' the last one.
        CEGerror.SetError(SocialSecurityNoTextBox, tmp)

        ' ****************************************
        tmp = ""
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")

        ElseIf NameTextBox.Text.Length < 2 Then
            ' One character fails here; two are enough.
            tmp = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            errorCount += 1
        End If
        CEGerror.SetError(NameTextBox, tmp)

        tmp = ""
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")

        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            tmp = GetTextLanguage("Please include a minimum of 4 characters for the Address.", "Favor de incluir como mínimo 4 letras en la dirección.")
            errorCount += 1
        End If
        CEGerror.SetError(PayeeAddress1TextBox, tmp)

        tmp = ""
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")

        ElseIf Not ValidCity(PayeeCityTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")

        End If
        CEGerror.SetError(PayeeCityTextBox, tmp)

        tmp = ""
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")

        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")

        End If
        CEGerror.SetError(PayeeStateTextBox, tmp)

        tmp = ""
        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")

        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            errorCount += 1
            tmp = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")

        ElseIf Not ValidZipCode(PayeeZipTextBox.Text) Then
            errorCount += 1
            tmp = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")

        End If
        CEGerror.SetError(PayeeZipTextBox, tmp)

        ' The bank-account rules below apply only when box 5 or box 6 has an amount; the prompt
        ' calls these interest or dividends.
        tmp = ""

        'Witholding Info
        If AcctNumberComboBox.SelectedValue <> 0 Then
            BankAccountPending = False
        End If

        Dim theF4806XRow As dsClientData.tblF4806XRow = CType(CType(TblF4806XBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XRow)
        Dim theAmountPaid05 As Decimal = Me.F4806Paid05NumericTextBox.Text
        Dim theAmountPaid06 As Decimal = Me.F4806Paid06NumericTextBox.Text
        ' Example, a new form with Paid05 = 100, no account and the box unticked: the user is
        ' asked. Yes ticks the box, writes it into the row, and the ElseIf below clears
        ' BankAccountPending. No leaves it pending, so the save still goes through but
        ' btnSave_Click shows an account error instead of success.
        If theAmountPaid06 > 0 Or theAmountPaid05 > 0 Then
            If Not Me.BankAnswerCheckBox.Checked AndAlso _
                        (AcctNumberComboBox.SelectedValue = 0 And theAmountPaid05 > 0 Or _
                        AcctNumberComboBox.SelectedValue = 0 And theAmountPaid06 > 0) Then
                If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?"), _
                                                  MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, _
                                                  GetTextLanguage("Warning", "Aviso al Usuario")) = vbYes Then
                    Me.BankAnswerCheckBox.Checked = True
                    Me.BankAnswerCheckBox.DataBindings("Checked").WriteValue()

                Else
                    BankAccountPending = True
                End If

            End If

            ' For a stored form, a missing account is a counted error unless the box is ticked.
            ' The placeholder's empty text has length 0, which is below 4. An account selected
            ' while boxes 5 and 6 total 0 is also an error.
            If Not NewForm Then
                BankAccountPending = False
                If Not Me.BankAnswerCheckBox.Checked Then
                    If AcctNumberComboBox.Text.Length < 4 And theAmountPaid05 > 0 Or _
                        AcctNumberComboBox.Text.Length < 4 And theAmountPaid06 > 0 Then
                        tmp = GetTextLanguage("Please include a valid Account Number.", "Debe incluir un número de cuenta bancaria válido.")
                        errorCount += 1

                    End If

                    CEGerror.SetError(btnBanckAcc, tmp)
                End If
                If AcctNumberComboBox.SelectedValue <> 0 And (theAmountPaid06 + theAmountPaid05) = 0 Then
                    tmp = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                    errorCount += 1

                End If


            ElseIf AcctNumberComboBox.SelectedValue <> 0 Or BankAnswerCheckBox.Checked Then


                BankAccountPending = False

            Else
                BankAccountPending = True

            End If

        Else
            ' With no box 5 or box 6 amount, nothing is pending. A stored form may then not keep
            ' an account.
            BankAccountPending = False
            If Not NewForm And AcctNumberComboBox.SelectedValue <> 0 Then
                tmp = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                errorCount += 1
            End If

        End If

        CEGerror.SetError(btnBanckAcc, tmp)
        tmp = ""

        ' WithheldMissing decides boxes 3 to 10 and shares this message. Boxes 1 and 2 only check
        ' that withheld is not more than paid.
        Dim errMsgWithholding As String = GetTextLanguage("Every amount paid must have a withheld amount. The amount withheld can not be greater than the amount paid.", "Para cada cantidad pagada, debe existir una cantidad retenida no mayor a la pagada.")

        'F4806
        '1
        If F4806With01NumericTextBox.Value > F4806Paid01NumericTextBox.Value Then
            errorCount += 1
            tmp = GetTextLanguage("The amount wihheld can not be greater than the amount paid.", "La cantidad retenida no debe ser mayor a la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With01NumericTextBox, tmp)
        tmp = ""

        '2
        If F4806With02NumericTextBox.Value > F4806Paid02NumericTextBox.Value Then
            errorCount += 1
            tmp = GetTextLanguage("The amount wihheld can not be greater than the amount paid.", "La cantidad retenida no debe ser mayor a la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With02NumericTextBox, tmp)
        tmp = ""

        '3
        If WithheldMissing(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercent(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value, 0.07) Then
            ' Only IEL returns get a rate check. The message asks for at least 7%, so paid 1000
            ' calls for at least 70 withheld.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be at least 7% the amount paid.", "La cantidad retenida debe ser al menos el 7% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With03NumericTextBox, tmp)
        tmp = ""

        '4
        If WithheldMissing(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercentRange(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value, 0.07, 0.1) Then
            ' The message allows 7% or 10%, so paid 1000 calls for 70 or 100.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be 7% or 10% the amount paid.", "La cantidad retenida debe ser el 7% ó 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With04NumericTextBox, tmp)
        tmp = ""

        '5
        If WithheldMissing(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercent(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value, 0.2) Then
            ' At least 20% per the message, so paid 500 calls for at least 100.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be at least 20% the amount paid.", "La cantidad retenida debe ser al menos el 20% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With05NumericTextBox, tmp)
        tmp = ""

        '6
        If WithheldMissing(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercent(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value, 0.1) Then
            ' At least 10% per the message, so paid 200 calls for at least 20.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With06NumericTextBox, tmp)
        tmp = ""

        '7
        If WithheldMissing(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercentRange(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value, 0.1, 0.17) Then
            ' The message allows 10% or 17%, so paid 1000 calls for 100 or 170.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be 10% or 17% the amount paid.", "La cantidad retenida debe ser el 10% ó 17% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With07NumericTextBox, tmp)
        tmp = ""

        '8
        If WithheldMissing(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercentFromTo(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value, 0.02, 0.1) Then
            ' The message gives a range from 2% to 10%, so paid 500 calls for 10 to 50 withheld.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be from 2% to 10% the amount paid.", "La cantidad retenida debe ser del 2% al 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With08NumericTextBox, tmp)
        tmp = ""

        '9
        If WithheldMissing(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value) Then
            errorCount += 1
            tmp = errMsgWithholding
        ElseIf MyHostType = ReturnType.IEL And _
           Withheld_WithPercent(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value, 0.1) Then
            ' At least 10% per the message, the same as box 6.
            errorCount += 1
            tmp = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With09NumericTextBox, tmp)
        tmp = ""

        '10
        If WithheldMissing(F4806Paid10NumericTextBox.Value, F4806With10NumericTextBox.Value) Then
            ' Box 10 has no rate check for any host.
            errorCount += 1
            tmp = errMsgWithholding
        End If
        CEGerror.SetError(F4806With10NumericTextBox, tmp)
        tmp = ""

        ' A zero total is reported in a message box instead of an icon, but it still counts as an
        ' error. Paid01 = 0 through Paid10 = 0 blocks the save.
        If (CDec(F4806Paid01NumericTextBox.Text) + _
            CDec(F4806Paid02NumericTextBox.Text) + _
            CDec(F4806Paid03NumericTextBox.Text) + _
            CDec(F4806Paid04NumericTextBox.Text) + _
            CDec(F4806Paid05NumericTextBox.Text) + _
            CDec(F4806Paid06NumericTextBox.Text) + _
            CDec(F4806Paid07NumericTextBox.Text) + _
            CDec(F4806Paid08NumericTextBox.Text) + _
            CDec(F4806Paid09NumericTextBox.Text) + _
            CDec(F4806Paid10NumericTextBox.Text)) = 0 Then
            MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            errorCount += 1
        End If
        ' tmp is empty here, so this clears any icon on Paid01.
        CEGerror.SetError(F4806Paid01NumericTextBox, tmp)
        tmp = " "

        If errorCount > 0 Then Return False
        Return True


    End Function
    ''' <summary>
    ''' The loop covers the untrimmed text. "PR" and " PR" pass, while "P1" and "PRI" fail.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length = 2 Then
            For Each c As Char In State
                If IsNumeric(c) Then Return False
            Next
        Else
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' "Ponce" passes, "Aib" is too short, and "Juan 2" fails on its digit.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False

        End If

        For Each c As Char In City
            If IsNumeric(c) Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Returns True when leaving is fine: nothing changed, the user chose No and the edits were
    ''' cancelled, or the user chose Yes and the save succeeded. It returns False on Cancel or on a
    ''' failed save, which is how Validating keeps the user here.
    ''' </summary>
    Function CloseForm() As Boolean
        Dim theCurrentRowF4806X As DataRowView = CType(TblF4806XBindingSource.Current, DataRowView)
        Dim theCurrentRowPayee As dsClientData.tblPayeesRow
        Dim PayeeChanges As Boolean = False
        ' The first payee row is the one bound to the form in both the new and the loaded case.
        theCurrentRowPayee = CType(DsClientData.tblPayees.Rows(0), dsClientData.tblPayeesRow)
        If theCurrentRowPayee.RowState <> DataRowState.Unchanged Then PayeeChanges = True
        If (Utilities.DataRowChanged(theCurrentRowF4806X.Row) Or PayeeChanges) Then
            ' The prompt is shown only when the form row view is new or being edited, or when the
            ' payee row is not Unchanged.
            If (theCurrentRowF4806X.IsNew Or theCurrentRowF4806X.IsEdit Or PayeeChanges) Then
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Desea guardar los cambios realizados?"), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                    Case MsgBoxResult.No
                        TblF4806XBindingSource.CancelEdit()
                        TblPayeesBindingSource.CancelEdit()

                    Case MsgBoxResult.Yes
                        ' A failed save has already shown its message. Returning False keeps the
                        ' user on the form.
                        If Not SaveData() Then Return False
                        If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                            RaiseEvent OnSaveData()
                        End If

                    Case MsgBoxResult.Cancel
                        Return False
                End Select
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Removes the error icons from the payee fields and the withheld boxes before a new record is
    ''' shown.
    ''' </summary>
    Private Sub ClearErrors()
        CEGerror.SetError(SocialSecurityNoTextBox, "")
        CEGerror.SetError(NameTextBox, "")
        CEGerror.SetError(AcctNumberComboBox, "")
        CEGerror.SetError(PayeeAddress1TextBox, "")
        CEGerror.SetError(PayeeCityTextBox, "")
        CEGerror.SetError(PayeeStateTextBox, "")
        CEGerror.SetError(PayeeZipTextBox, "")

        CEGerror.SetError(F4806With01NumericTextBox, "")
        CEGerror.SetError(F4806With02NumericTextBox, "")
        CEGerror.SetError(F4806With03NumericTextBox, "")
        CEGerror.SetError(F4806With04NumericTextBox, "")
        CEGerror.SetError(F4806With05NumericTextBox, "")
        CEGerror.SetError(F4806With06NumericTextBox, "")
        CEGerror.SetError(F4806With07NumericTextBox, "")
        CEGerror.SetError(F4806With08NumericTextBox, "")
        CEGerror.SetError(F4806With09NumericTextBox, "")
        CEGerror.SetError(F4806With10NumericTextBox, "")

    End Sub
    ''' <summary>
    ''' ENGLanguage is set once per control, so every message it builds uses the same language.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        End If
        Return parSpanishText
    End Function
    ''' <summary>
    ''' The number is rejected when either Utilities check flags it over nine digits.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or _
                               Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False

        End If
        Return True
    End Function
    ''' <summary>
    ''' Mid is 1-based, so the loop runs from 1 to Length and rejects any non-digit, including
    ''' spaces. Listed repeats and sequences are rejected next, then any length other than 5 or 9.
    ''' "00907" and "009071234" pass; "12345" and "0090" fail.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        For i As Integer = 1 To Zip.Length
            If Not IsNumeric(Mid(Zip, i, 1)) Then Return False
        Next
        Select Case Zip
            Case "11111", _
                "22222", "33333", "44444", "55555", "66666", _
                "77777", "88888", "99999", "00000", "12345", "111111111", _
                 "222222222", "333333333", "444444444", "555555555", "666666666", _
                "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False

            Case Else
        End Select
        If Not (Zip.Trim.Length = 5 Or Zip.Trim.Length = 9) Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "7/19"
    ''' <summary>
    ''' The record is saved even when an account is pending. In that case the success message and
    ''' OnSaveData are skipped, and the account error is shown on the button.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            If Not BankAccountPending Then
                MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                    RaiseEvent OnSaveData()
                End If
            Else
                CEGerror.SetError(btnBanckAcc, GetTextLanguage("You must provide a account number.", "Debe proveer un número de cuenta bancaria."))
            End If


        End If

    End Sub
    ''' <summary>
    ''' CloseForm may save or cancel the edits. This control is then removed by disposing the entry
    ''' with its Name in the return's container.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() Then
            ' Already asked: leaving the disposed editor must not ask again.
            CausesValidation = False
            TaxReturnContainer(TaxReturn).Controls(Name).Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The record is saved first so the report reads stored data. The report gets its own dataset,
    ''' filled with this form's report row and the entity's basic info. "3" is the same code as
    ''' ThisFormF4806XType.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                RaiseEvent OnSaveData()
            End If
            Dim Printpdf As New Printpdf
            Dim theReport As New dsClientData
            Dim adap As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            Dim infoAdap As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            infoAdap.Connection = Connection
            adap.Connection = Connection
            adap.FillByFormID(theReport.tblF4806X_rpt, theF4806XID)
            infoAdap.Fill(theReport.tblBasicInfo, EntityID)

            Printpdf.Print(theReport, "3")
        End If

    End Sub


#End Region
    ''' <summary>
    ''' Set in LoadData and compared with the text boxes after saves to decide on OnSaveData.
    ''' </summary>
    Dim OriginalSocialSecurity As String
    Dim OriginalName As String

    ''' <summary>
    ''' Does nothing for an e-filed form and needs two confirmations. The control is disposed even
    ''' when DeleteForm threw, after ErrorHandler has run.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Not Efiled Then


            If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro de que desea borrar esta forma?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes AndAlso _
                MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borre esta forma se borrara toda la información. ¿Desea continuar?"), MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                Try
                    TblF4806XTableAdapter.Connection = Connection
                    TblF4806XTableAdapter.DeleteForm(theF4806XID)
                    FormDeleted = True
                    RaiseEvent OnDeleted()
                Catch ex As Exception
                    ErrorHandler(ex)
                End Try
                TaxReturnContainer(TaxReturn).Controls(Name).Dispose()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sends as keystrokes the text Utilities.KeyEvent returns for the pressed key.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        System.Windows.Forms.SendKeys.Send(Utilities.KeyEvent(e.KeyCode))

    End Sub

    ''' <summary>
    ''' The account dialog needs a saved payee ID. For an unsaved record, DialogResult is set to
    ''' Cancel so the refresh is skipped. On OK, the account list is rebuilt the same way LoadData
    ''' builds it, and the dialog is disposed in every case.
    ''' </summary>
    Private Sub btnBanckAcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanckAcc.Click
        Dim frm As New frmBankAccounts(TaxReturn, thePayeeID)
        If thePayeeID > 0 Then
            frm.ShowDialog()
        Else
            MsgBox(GetTextLanguage("Please save this record then you can add an Account Number", "Debe guardar este formulario antes de añadir el número de cuenta."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            frm.DialogResult = Windows.Forms.DialogResult.Cancel
        End If


        If frm.DialogResult = Windows.Forms.DialogResult.OK Then

            If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                TblPayeesAcctsTableAdapter.Connection = Connection
                ClearErrors()
                DsClientData.tblPayeesAccts.Clear()


                Dim newdataRowPayeesAccts As dsClientData.tblPayeesAcctsRow
                newdataRowPayeesAccts = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                newdataRowPayeesAccts.AcctID = 0
                newdataRowPayeesAccts.AcctNumber = ""
                newdataRowPayeesAccts.PayeeID = 0

                DsClientData.tblPayeesAccts.Rows.Add(newdataRowPayeesAccts)
                TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)

            End If
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Runs only for IEL returns once nine digits are entered. If the SSN already belongs to a
    ''' payee of the entity, the user can import that payee. Yes loads its row and accounts and
    ''' locks the SSN, so ValidateData then uses the form-duplicate check. No clears the SSN.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoTextBox.Validating

        If MyHostType = ReturnType.IEL AndAlso SocialSecurityNoTextBox.Text.Length = 9 Then
            Dim mycount As Integer? = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
            ' Nothing gives 0 and so False. Any nonzero count converts to True.
            If mycount.GetValueOrDefault Then

                If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    ' This local shadows the field, which is only updated at the end once the
                    ' payee and accounts are loaded.
                    Dim thePayeeID As Integer = CType(TblPayeesTableAdapter.GetPayeeID(EntityID, SocialSecurityNoTextBox.Text), Integer)

                    TblPayeesTableAdapter.FillBy(Me.DsClientData.tblPayees, thePayeeID)

                    Me.DsClientData.tblPayeesAccts.Clear()


                    Dim newdataRowPayeesAccts As dsClientData.tblPayeesAcctsRow
                    newdataRowPayeesAccts = Me.DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                    newdataRowPayeesAccts.AcctID = 0
                    newdataRowPayeesAccts.AcctNumber = ""
                    newdataRowPayeesAccts.PayeeID = 0

                    Me.DsClientData.tblPayeesAccts.Rows.Add(newdataRowPayeesAccts)
                    Me.TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                    Me.TblPayeesAcctsTableAdapter.Fill(Me.DsClientData.tblPayeesAccts, thePayeeID)

                    SocialSecurityNoTextBox.ReadOnly = True
                    Me.thePayeeID = thePayeeID
                Else
                    SocialSecurityNoTextBox.Text = ""
                End If
            End If

        End If
    End Sub
End Class
