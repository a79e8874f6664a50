' Edits one type "2" information-return record and its payee inside a tax-return host. It either
' loads an existing record by ID or builds new unsaved rows in the typed dataset. Both
' constructors take the connection and entity from the host return, style the panels, and hook
' RowChanged handlers that copy database identities back into rows after each insert. Saving runs
' ValidateData, writes the payee first and then the form row, which needs the payee ID the payee
' handler has just stored. Cancelling and leaving the control go through CloseForm, which offers
' to save pending edits; printing saves first, and deleting removes the record and disposes the
' control from its container.
Imports GarmeVel.dsClientData
Public Class frmF4806A_v11
    ''' <summary>
    ''' Host return passed in untyped; each constructor casts it to the return class that matches
    ''' MyHostType, and later code uses it to find the container holding this control.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    ''' <summary>
    ''' Chooses the English or Spanish text in GetTextLanguage; only the IEL branch of the
    ''' constructors can set it to False.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' True only between the new-record constructor and the first LoadData or successful SaveData;
    ''' ValidateData uses it to pick the duplicate checks and to decide whether a missing bank
    ''' account is an error or only pending.
    ''' </summary>
    Private Newform As Boolean = False
    ''' <summary>
    ''' Set by ValidateData; when True after a save, btnSave_Click shows a bank-account error
    ''' instead of the success message.
    ''' </summary>
    Private BankAccountPending As Boolean = True
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' ID of the record shown; tblF4806XRowChange replaces it with the database identity after a
    ''' new record is inserted, and printing and deleting use it.
    ''' </summary>
    Public theF4806XID As Integer
    ''' <summary>
    ''' Payee of the shown record, read through the form row in LoadData, set from the identity
    ''' after a payee insert, or switched to an imported payee in
    ''' SocialSecurityNoTextBox_Validating; zero means no saved payee yet.
    ''' </summary>
    Private thePayeeID As Integer
    ''' <summary>
    ''' Copied from the loaded row; when True the fields are locked and btnDelete_Click does
    ''' nothing.
    ''' </summary>
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Type code written into new form rows and passed to the duplicate-form check.
    ''' </summary>
    Private ThisFormF4806XType As String = "2"
    Private FormDeleted As Boolean = False
    ''' <summary>
    ''' OnSaveData is raised after a save only when the SSN or name differs from the loaded values;
    ''' OnDeleted follows a successful DeleteForm.
    ''' </summary>
    Public Event OnSaveData()
    Public Event OnDeleted()

    ''' <summary>
    ''' SSN and name as loaded, compared against the text boxes after each save to decide whether
    ''' OnSaveData is raised.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Opens an existing record by its ID. The connection and entity come from the return class
    ''' chosen by MyHostType; the annual and parent hosts also call LoadData again whenever their
    ''' selected entity changes, reusing the stored connection and record ID.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        theF4806XID = F4806XID
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            Dim TR As AnnualTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TR As InformativeTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim TR As IELTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            ' An English UI culture, "en" or a regional one such as "en-US", selects English; others turn
            ' on Spanish. The other hosts always keep English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
            Label20.Visible = False
            F4806XDuplicateCheckBox.Visible = False
        End If

        ' LoadData needs theF4806XID and Connection, so it runs only after the host branch has set
        ' them.
        LoadData()

        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor

        ' The IEL host keeps its own header colours: only the heading font is set, panel 3 is
        ' hidden, and the Spanish headers are used when ENGLanguage is False.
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

            If ENGLanguage = False Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS NO SUJETOS A RETENCION"
            End If
        End If

        ' On each commit of a row whose ID is zero or less, these handlers look up the identity
        ' just created; see tblPayeesRowChange.
        AddHandler DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange

    End Sub

    ''' <summary>
    ''' Starts a new, unsaved record: a payee row with default codes and a form row with ID 0 are
    ''' added to the dataset for the bound controls, and an empty bank-account choice is prepared.
    ''' Newform stays True until the first successful save.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim newtblPayee As dsClientData.tblPayeesRow
        Dim newtblbanckacct As dsClientData.tblPayeesAcctsRow
        Dim newtblF4806X As dsClientData.tblF4806XRow

        Newform = True

        TaxReturn = theTaxReturn

        If MyHostType = ReturnType.ANNUAL Then
            Dim TR As AnnualTaxReturn
            TR = theTaxReturn
            EntityID = TR.EntityID
            Connection = TR.FileConnection
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TR As InformativeTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim TR As IELTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
            Label20.Visible = False
            F4806XDuplicateCheckBox.Visible = False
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
            ' The print button is hidden for a new IEL record; LoadData and SaveData make it
            ' visible again.
            btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CustomPanel3.Visible = False
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont

            If ENGLanguage = False Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS NO SUJETOS A RETENCION"
            End If
        End If

        ' The adapters must share the host connection before any fill or update; LoadData sets
        ' them again on each load.
        TblPayeesTableAdapter.Connection = Connection
        TblF4806XTableAdapter.Connection = Connection
        TblPayeesAcctsTableAdapter.Connection = Connection
        ' Default codes for a new payee, stamped with the current entity and the creation time.
        newtblPayee = DsClientData.tblPayees.NewtblPayeesRow
        newtblPayee.EntityID = EntityID
        newtblPayee.Citizenship = 1
        newtblPayee.Engaged = True
        newtblPayee.ImportID = 0
        newtblPayee.PayeeActive = True
        newtblPayee.Residency = 1
        newtblPayee.TypeOfBusiness = 1
        newtblPayee.TypeOfEntity = 0
        newtblPayee.TypeOfWithholding = 1
        newtblPayee.CreatedDateTime = Date.Now
        DsClientData.tblPayees.AddtblPayeesRow(newtblPayee)

        newtblF4806X = DsClientData.tblF4806X.NewtblF4806XRow
        newtblF4806X.F4806XType = ThisFormF4806XType
        newtblF4806X.EntityID = EntityID
        ' ID 0 marks the row as unsaved, so tblF4806XRowChange replaces it with the identity
        ' generated by the insert.
        newtblF4806X.F4806XID = 0
        DsClientData.tblF4806X.AddtblF4806XRow(newtblF4806X)

        ' The placeholder row with AcctID 0 and an empty number stands for no account in
        ' AcctNumberComboBox, and ValidateData tests SelectedValue against 0. AcceptChanges leaves
        ' it unchanged rather than pending as an added row.
        DsClientData.tblPayeesAccts.Clear()
        newtblbanckacct = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
        newtblbanckacct.AcctID = 0
        newtblbanckacct.AcctNumber = ""
        newtblbanckacct.PayeeID = 0
        DsClientData.tblPayeesAccts.Rows.Add(newtblbanckacct)
        DsClientData.tblPayeesAccts.AcceptChanges()
        ' Rows created in tblPayeesAccts after this point start with IsNew set to True.
        DsClientData.tblPayeesAccts.IsNewColumn.DefaultValue = True

        AddHandler DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange
        ' Deleting needs a saved record; SaveData shows the button after the first save.
        btnDelete.Visible = False

    End Sub

    ''' <summary>
    ''' Leaving the control runs CloseForm; a Cancel answer or a failed save keeps the focus here.
    ''' </summary>
    Private Sub frmF4806A_v11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Lets the host switch this control to another record ID and reload it.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Reads the record for theF4806XID and its payee into the dataset, then sets the field locks
    ''' and the SSN mask. Any failure in the try block goes to ErrorHandler, and the IEL translation
    ''' still runs after it.
    ''' </summary>
    Private Sub LoadData()

        Dim BankAccount As dsClientData.tblPayeesAcctsRow
        Dim theSelectedF4806X As dsClientData.tblF4806XRow
        Dim ThisSelectedPayee As dsClientData.tblPayeesRow

        Try
            btnPrint.Visible = True
            ' Clearing Newform makes ValidateData use the duplicate checks that exclude this
            ' record.
            Newform = False
            TblPayeesTableAdapter.Connection = Connection
            TblF4806XTableAdapter.Connection = Connection
            TblPayeesAcctsTableAdapter.Connection = Connection

            ' The payee ID comes from the form row in the database, so the payee's accounts can be
            ' loaded before the form row itself is filled.
            thePayeeID = TblF4806XTableAdapter.GetPayeeIDByForm(theF4806XID)

            ' Error icons left from a previous record are removed before reloading.
            ClearErrors()

            ' The account list is rebuilt as the AcctID 0 placeholder plus the payee's accounts;
            ' ClearBeforeFill False keeps the placeholder instead of wiping it. For a payee with
            ' accounts 15 and 22 the list holds 0, 15 and 22.
            DsClientData.tblPayeesAccts.Clear()
            BankAccount = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
            BankAccount.AcctID = 0
            BankAccount.AcctNumber = ""
            BankAccount.PayeeID = 0
            DsClientData.tblPayeesAccts.Rows.Add(BankAccount)

            TblPayeesAcctsTableAdapter.ClearBeforeFill = False
            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)

            TblF4806XTableAdapter.FillByFormID(DsClientData.tblF4806X, theF4806XID)
            ' The binding source's current row is taken as the loaded record, so the fill must
            ' have put that row into the table.
            theSelectedF4806X = CType(TblF4806XBindingSource.Current, DataRowView).Row

            TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, thePayeeID)
            ThisSelectedPayee = CType(TblPayeesBindingSource.Current, DataRowView).Row

            ' Kept so a later save can tell whether the SSN or name changed.
            OriginalSocialSecurity = ThisSelectedPayee.SocialSecurityNo
            OriginalName = ThisSelectedPayee.Name

            Efiled = theSelectedF4806X.EFiled

            ' An e-filed record has its payee fields, account choice, nine amount boxes and delete
            ' button locked; otherwise all are unlocked, because a previous record may have locked
            ' the same controls.
            If theSelectedF4806X.EFiled = True Then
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
                btnDelete.Enabled = True
            End If

            ' TypeOfBusiness 1 gets the 000-00-0000 layout and any other value the 00-0000000
            ' layout; both hold nine digits, which ValidateData requires.
            If ThisSelectedPayee.TypeOfBusiness = 1 Then
                SocialSecurityNoTextBox.Mask = "000-00-0000"
            Else
                SocialSecurityNoTextBox.Mask = "00-0000000"
            End If
            SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
            SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row
        Catch ex As Exception
            ErrorHandler(ex)
        End Try

        ' Runs after the try block, so the Spanish labels are applied even when loading failed.
        If MyHostType = ReturnType.IEL Then
            ChangeLanguage()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the designed English captions with Spanish ones when ENGLanguage is False;
    ''' otherwise it changes nothing.
    ''' </summary>
    Private Sub ChangeLanguage()

        If ENGLanguage = False Then
            HeaderTextLabel.Text = "480.6A DECLARACION INFORMATIVA - INGRESOS NO SUJETOS A RETENCION"
            CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
            CollapsablePanel2.HeaderText = "INFORMACION DE CANTIDADES PAGADAS"
            Label15.Text = "TIPO DE INGRESO"
            Label14.Text = "CANTIDAD PAGADA"
            LSSN.Text = "Seguro Social / Ident. Patronal"
            LNAME.Text = "Nombre"
            LADDRESS.Text = "Dirección"
            LCITY.Text = "Ciudad"
            LBANK.Text = "Numero de Cuenta"
            LCONTROL.Text = "Num. Control"
            LSTATE.Text = "Pais"
            LZIP.Text = "Código postal"
            LAmended.Text = "Enmendada"
            L1.Text = "1. Pagos por Servicios Prestados por Individuos"
            L2.Text = "2. Pagos por Servicios Prestados por Corporaciones y Sociedades"
            L3.Text = "3. Comisiones y Honorarios"
            L4.Text = "4. Rentas"
            L5.Text = "5. Intereses (excepto IRA y Cuenta de Aportación Educativa)"
            L6.Text = "6. Dividendos"
            L7.Text = "7. Distribuciones de Sociedades (Ver instrucciones)"
            L8.Text = "8. Otros Pagos"
            L9.Text = "9. Rédito Bruto"
            btnDelete.Text = "Borrar"
            btnSave.Text = "Guardar"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
        End If


    End Sub

    ''' <summary>
    ''' After a payee row is committed, fetches the identity the insert just created and writes it
    ''' into the row and into thePayeeID. Deleted and detached rows are skipped, since their current
    ''' values cannot be read.
    ''' </summary>
    Private Sub tblPayeesRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If (Not (e.Row.RowState = DataRowState.Deleted)) And (Not (e.Row.RowState = DataRowState.Detached)) Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) <= 0 Then
                ' @@IDENTITY is kept per connection, so running it on the adapter's connection
                ' returns the ID created by the insert that just committed this row.
                Dim dt As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", TblPayeesTableAdapter.Connection)
                Dim NewId As Int64 = dt.ExecuteScalar
                e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) = NewId
                ' Writing the ID changes the row again; AcceptChanges makes it unchanged so the
                ' next Update does not send it as a modification, and the Commit it raises now
                ' sees an ID above zero and stops here.
                e.Row.AcceptChanges()
                thePayeeID = NewId
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same identity step for the form row; theF4806XID set here is what printing uses right after
    ''' a first save.
    ''' </summary>
    Private Sub tblF4806XRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If (Not (e.Row.RowState = DataRowState.Deleted)) And (Not (e.Row.RowState = DataRowState.Detached)) Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) <= 0 Then
                Dim dt As New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", TblF4806XTableAdapter.Connection)
                Dim NewId As Int64 = dt.ExecuteScalar
                e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) = NewId
                e.Row.AcceptChanges()
                theF4806XID = NewId
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves only when ValidateData passes. The payee is written first so its new ID is in
    ''' thePayeeID before being copied into the form row; a database error is shown and ends the
    ''' save, leaving the form row unwritten when the payee write failed.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() = True Then

            TblPayeesBindingSource.EndEdit()
            Try
                TblPayeesTableAdapter.Update(DsClientData.tblPayees)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            Dim SelectedForm As dsClientData.tblF4806XRow
            SelectedForm = CType(TblF4806XBindingSource.Current, DataRowView).Row
            ' For a new payee this is the identity set by tblPayeesRowChange during the update
            ' just above.
            SelectedForm.PayeeID = thePayeeID
            TblF4806XBindingSource.EndEdit()
            Try
                TblF4806XTableAdapter.Update(DsClientData.tblF4806X)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            ' After the first save the record exists, so delete and print become available and the
            ' duplicate checks switch to the queries that exclude this record.
            btnDelete.Visible = True
            btnPrint.Visible = True
            Newform = False
            Return True

        Else
            ' Field problems are already marked by error icons from ValidateData; only the
            ' zero-total case also has its own message box.
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Favor de verificar los signos de exclamación."), , My.Settings.MsgBoxTitle)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Checks the payee fields and the amounts, setting or clearing each control's error icon, and
    ''' returns True only when no problem was counted. Within a field a later message overwrites an
    ''' earlier one, but each problem adds to the count.
    ''' </summary>
    Private Function ValidateData() As Boolean

        Dim SelectedF4806X As dsClientData.tblF4806XRow
        Dim TotalPaid As Decimal
        Dim InterestPaid_1 As Decimal
        Dim DividendsPaid As Decimal
        Dim ErrorMessage As String = ""
        Dim ErrorCount As Integer = 0
        Dim SSNExists As Nullable(Of Integer)
        Dim SSNExistsExcludeID As Nullable(Of Integer)
        Dim FormExists As Nullable(Of Integer)
        Dim FormExistsExcludeID As Nullable(Of Integer)
        Dim NoBank As Nullable(Of Integer)

        ' The mask excludes prompts and literals, so Text holds digits only: 123-45-6789 reads as
        ' 123456789, nine characters, as does 12-3456789 in the other layout.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length <> 9 Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El seguro social está incompleto.")
        ElseIf SocialSecurityNoTextBox.Text.Length = 9 Then
            If ValidSSN(SocialSecurityNoTextBox.Text) = False Then
                ErrorCount = ErrorCount + 1
                ErrorMessage = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
            End If
        End If

        ' New record with an editable SSN: reject an SSN already used by a payee of this entity. A
        ' read-only SSN box means an existing payee was imported, so the check becomes whether
        ' that payee already has a form with the same account.
        If Newform = True Then
            If SocialSecurityNoTextBox.ReadOnly = False Then
                ' A failing query is swallowed and leaves SSNExists empty, which counts as no
                ' duplicate.
                Try
                    SSNExists = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                Catch
                End Try
                If SSNExists.HasValue Then
                    ErrorCount = ErrorCount + 1
                    ErrorMessage = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
                End If
            Else
                FormExists = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)
                If FormExists.HasValue Then
                    ErrorCount = ErrorCount + 1
                    ErrorMessage = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        Else
            ' Saved record: the SSN check excludes this record, and only when it passes is the
            ' payee-and-account duplicate form check run.
            Try
                SSNExistsExcludeID = TblPayeesTableAdapter.CheckIfSSNExistsExcludeID(SocialSecurityNoTextBox.Text, thePayeeID, EntityID, theF4806XID)
            Catch
            End Try
            If SSNExistsExcludeID.HasValue Then
                ErrorCount = ErrorCount + 1
                ErrorMessage = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
            Else
                FormExistsExcludeID = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)
                If FormExistsExcludeID.HasValue Then
                    ErrorCount = ErrorCount + 1
                    ErrorMessage = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        End If

        ' Shows the field's last message, or an empty one that clears the icon.
        CEGerror.SetError(SocialSecurityNoTextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(NameTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 2 Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            ErrorCount = ErrorCount + 1
        End If

        CEGerror.SetError(NameTextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the Payee Address.", "Debe incluir al menos 4 caracteres en la dirección.")
            ErrorCount = ErrorCount + 1
        End If
        CEGerror.SetError(PayeeAddress1TextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf ValidCity(PayeeCityTextBox.Text) = False Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf ValidState(PayeeStateTextBox.Text) = False Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf ValidZipCode(PayeeZipTextBox.Text) = False Then
            ErrorCount = ErrorCount + 1
            ErrorMessage = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipTextBox, ErrorMessage)
        ErrorMessage = ""

        ' SelectedValue 0 is the placeholder, so any other value means a real account is chosen.
        If AcctNumberComboBox.SelectedValue <> 0 Then
            BankAccountPending = False
        End If

        SelectedF4806X = CType(TblF4806XBindingSource.Current, DataRowView).Row

        ' Boxes 5 and 6 are read straight from their text; only these two amounts call for a bank
        ' account.
        InterestPaid_1 = F4806Paid05NumericTextBox.Text
        DividendsPaid = F4806Paid06NumericTextBox.Text
        ' With interest or dividends and no account, the user is asked unless BankAnswerCheckBox
        ' already records a deliberate no-account answer; Yes checks it and WriteValue pushes that
        ' into the bound row so it is saved.
        If DividendsPaid > 0 Or InterestPaid_1 > 0 Then
            If BankAnswerCheckBox.Checked = False Then
                If (AcctNumberComboBox.SelectedValue = 0 And InterestPaid_1 > 0) Or (AcctNumberComboBox.SelectedValue = 0 And DividendsPaid > 0) Then
                    If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?"), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                        BankAnswerCheckBox.Checked = True
                        BankAnswerCheckBox.DataBindings("Checked").WriteValue()
                    Else
                        BankAccountPending = True
                    End If
                End If
            End If

            ' Saved record: an account text shorter than 4 characters is an error unless the
            ' no-account box is checked, and a selected account is an error when interest plus
            ' dividends comes to zero.
            If Newform = False Then
                BankAccountPending = False
                If BankAnswerCheckBox.Checked = False Then
                    If (AcctNumberComboBox.Text.Length < 4 And InterestPaid_1 > 0) Or (AcctNumberComboBox.Text.Length < 4 And DividendsPaid > 0) Then
                        ErrorMessage = GetTextLanguage("Please include a valid Account Number.", "Debe incluir un número de cuenta bancaria válido.")
                        ErrorCount = ErrorCount + 1
                    End If
                End If
                If AcctNumberComboBox.SelectedValue <> 0 And (DividendsPaid + InterestPaid_1) = 0 Then
                    ErrorMessage = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                    ErrorCount = ErrorCount + 1
                End If
                CEGerror.SetError(btnBanckAcc, ErrorMessage)
                ErrorMessage = ""
            Else
                ' New record: no error, since an account can only be added once the payee is
                ' saved; the flag stays pending until an account or the no-account answer exists.
                ' Example: interest 100, no account, the user answers No, so pending is True,
                ' SaveData still succeeds, and btnSave_Click marks the bank button instead of
                ' reporting success.
                If AcctNumberComboBox.SelectedValue <> 0 Or BankAnswerCheckBox.Checked Then
                    BankAccountPending = False
                Else
                    BankAccountPending = True
                End If
            End If
        Else
            ' No interest or dividends, so nothing is pending; a saved record with an account
            ' selected still gets the error, for example both amounts 0 with account 15 chosen.
            BankAccountPending = False
            If Newform = False And AcctNumberComboBox.SelectedValue <> 0 Then
                ErrorMessage = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
                ErrorCount = ErrorCount + 1
            End If
            CEGerror.SetError(btnBanckAcc, ErrorMessage)
            ErrorMessage = ""
        End If

        ' CDec of each box's text; the sum must not be zero, so a record with all nine boxes at 0
        ' fails.
        TotalPaid = CDec(F4806Paid01NumericTextBox.Text) + _
        CDec(F4806Paid02NumericTextBox.Text) + _
        CDec(F4806Paid03NumericTextBox.Text) + _
        CDec(F4806Paid04NumericTextBox.Text) + _
        CDec(F4806Paid05NumericTextBox.Text) + _
        CDec(F4806Paid06NumericTextBox.Text) + _
        CDec(F4806Paid07NumericTextBox.Text) + _
        CDec(F4806Paid08NumericTextBox.Text) + CDec(F4806Paid09NumericTextBox.Text)

        If TotalPaid = 0 Then
            MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            ErrorCount = ErrorCount + 1
        End If
        ' ErrorMessage is empty here, so this clears any icon on the first amount box.
        CEGerror.SetError(F4806Paid01NumericTextBox, ErrorMessage)
        ErrorMessage = "Error"

        If ErrorCount > 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' True for a trimmed length of exactly 2 with no digit in the text: PR passes, P1 and PRI
    ''' fail.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length = 2 Then
            For Each ch As Char In State
                If IsNumeric(ch) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Requires a trimmed length of at least 4 and no digits: Ponce passes, Aba and Area 51 fail.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        Else
            For Each ch As Char In City
                If IsNumeric(ch) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns False when the user cancels or a chosen save fails, and True otherwise, including
    ''' when nothing changed. Changes are found by Utilities.DataRowChanged on the form row or by
    ''' any state other than unchanged on the first payee row.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim theSelectedF4806X As System.Data.DataRowView = CType(TblF4806XBindingSource.Current, DataRowView)
        Dim ThisSelectedPayee As GarmeVel.dsClientData.tblPayeesRow
        Dim PayeeChange As Boolean = False

        ThisSelectedPayee = DsClientData.tblPayees.Rows(0)

        If ThisSelectedPayee.RowState <> DataRowState.Unchanged Then
            PayeeChange = True
        End If

        If Utilities.DataRowChanged(theSelectedF4806X.Row) = True Or PayeeChange = True Then
            If theSelectedF4806X.IsNew = True Or theSelectedF4806X.IsEdit = True Or PayeeChange = True Then
                ' AbortRetryIgnore (2) plus OkCancel (1) adds up to 3, the YesNoCancel button set,
                ' so the answers are Yes, No or Cancel.
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Quiere guardar los cambios?"), MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle)
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then
                            Return False
                        Else
                            ' A save from here raises OnSaveData under the same SSN-or-name rule
                            ' as the save and print buttons.
                            If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                                RaiseEvent OnSaveData()
                            End If
                        End If
                    ' No discards the pending edits on both binding sources and lets the close go
                    ' ahead.
                    Case MsgBoxResult.No
                        TblF4806XBindingSource.CancelEdit()
                        TblPayeesBindingSource.CancelEdit()
                End Select
            End If
        End If
        Return True
    End Function


    ''' <summary>
    ''' Clears the icons on the payee fields and the account box; the icons on btnBanckAcc and the
    ''' first amount box are cleared only by ValidateData.
    ''' </summary>
    Private Sub ClearErrors()
        CEGerror.SetError(SocialSecurityNoTextBox, "")
        CEGerror.SetError(NameTextBox, "")
        CEGerror.SetError(AcctNumberComboBox, "")
        CEGerror.SetError(PayeeAddress1TextBox, "")
        CEGerror.SetError(PayeeCityTextBox, "")
        CEGerror.SetError(PayeeStateTextBox, "")
        CEGerror.SetError(PayeeZipTextBox, "")
    End Sub

    ''' <summary>
    ''' Returns the first text when ENGLanguage is True and the second otherwise.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Nine-digit values that either utility check flags are refused; the count 9 matches the
    ''' digit-only Text of both masks.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Passes only when every character is a digit, the value is not one of the listed
    ''' repeated-digit or sequence patterns, and the trimmed length is 5 or 9: 00926 and 009261234
    ''' pass, 12345 and 00926-1234 fail.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        For I As Integer = 1 To Zip.Length
            If Not IsNumeric(Mid(Zip, I, 1)) Then
                Return False
            End If
        Next
        Select Case Zip
            Case "11111"
                Return False
            Case "22222"
                Return False
            Case "33333"
                Return False
            Case "44444"
                Return False
            Case "55555"
                Return False
            Case "66666"
                Return False
            Case "77777"
                Return False
            Case "88888"
                Return False
            Case "99999"
                Return False
            Case "00000"
                Return False
            Case "12345"
                Return False
            Case "111111111"
                Return False
            Case "222222222"
                Return False
            Case "333333333"
                Return False
            Case "444444444"
                Return False
            Case "555555555"
                Return False
            Case "666666666"
                Return False
            Case "777777777"
                Return False
            Case "888888888"
                Return False
            Case "999999999"
                Return False
            Case "000000000"
                Return False
            Case "123456789"
                Return False
            Case "012345678"
                Return False
        End Select
        If Zip.Trim.Length = 5 Or Zip.Trim.Length = 9 Then
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reports success and raises OnSaveData only when no bank account is pending; a pending
    ''' account leaves the record saved but marks btnBanckAcc instead.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() = True Then
            If BankAccountPending = False Then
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
    ''' Asks CloseForm first, and on Cancel or a failed save the control stays open. Otherwise
    ''' validation is switched off, since the question has already been asked, and the control is
    ''' disposed from the host's container by its name.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() = False Then
            Exit Sub
        End If
        CausesValidation = False
        TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()

    End Sub

    ''' <summary>
    ''' Printing saves first, so theF4806XID is current even after a first insert; the report
    ''' dataset is then filled for this record and the entity's basic information and printed with
    ''' type "2". Unlike btnSave_Click it does not look at BankAccountPending.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() = True Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If SocialSecurityNoTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                RaiseEvent OnSaveData()
            End If

            Dim rptPrint As New Printpdf
            Dim BonaF4806XPrint As New dsClientData
            Dim ta1 As New GarmeVel.dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            Dim ta As New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            ta.Connection = Connection
            ta1.Connection = Connection

            ta1.FillByFormID(BonaF4806XPrint.tblF4806X_rpt, theF4806XID)
            ta.Fill(BonaF4806XPrint.tblBasicInfo, EntityID)
            rptPrint.Print(BonaF4806XPrint, "2")
        End If
    End Sub

    ''' <summary>
    ''' Only records that are not e-filed can be deleted, after two confirmations. The control is
    ''' disposed even when DeleteForm raised, after ErrorHandler has reported it; OnDeleted is
    ''' raised only on success.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Efiled = False Then
            If MsgBox(String.Format(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro que desea borrar este formulario?")), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrado, los datos serán eliminados. ¿Desea continuar?"), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                    Try
                        TblF4806XTableAdapter.Connection = Connection
                        TblF4806XTableAdapter.DeleteForm(theF4806XID)
                        FormDeleted = True
                        RaiseEvent OnDeleted()
                    Catch ex As Exception
                        ErrorHandler(ex)
                    End Try
                    TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each key press is forwarded through SendKeys as the string Utilities.KeyEvent returns for
    ''' its key code.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Accounts belong to a saved payee, so with thePayeeID 0 the dialog is not shown and its
    ''' result is set to Cancel to skip the reload below. After OK the account list is rebuilt as in
    ''' LoadData, placeholder included.
    ''' </summary>
    Private Sub btnBanckAcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanckAcc.Click
        Dim frmBA As New frmBankAccounts(TaxReturn, thePayeeID)
        If thePayeeID = 0 Then
            MsgBox(GetTextLanguage("Please save this record then you can add an Account Number", "Debe guardar este formulario antes de añadir el número de cuenta."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            frmBA.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Else
            frmBA.ShowDialog()
        End If
        If frmBA.DialogResult = System.Windows.Forms.DialogResult.OK Then
            TblPayeesAcctsTableAdapter.Connection = Connection
            Dim BankAccount As dsClientData.tblPayeesAcctsRow
            ClearErrors()

            DsClientData.tblPayeesAccts.Clear()
            BankAccount = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
            BankAccount.AcctID = 0
            BankAccount.AcctNumber = ""
            BankAccount.PayeeID = 0
            DsClientData.tblPayeesAccts.Rows.Add(BankAccount)

            TblPayeesAcctsTableAdapter.ClearBeforeFill = False
            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)
        End If
        frmBA.Dispose()
    End Sub

    ''' <summary>
    ''' IEL only: when a complete nine-digit SSN matches another payee of this entity, offers to
    ''' reuse that payee. Yes loads it, refills its accounts, locks the SSN box and makes it
    ''' thePayeeID, which also makes ValidateData check for a duplicate form instead of a duplicate
    ''' SSN; No clears the SSN text.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoTextBox.Validating
        If MyHostType = ReturnType.IEL Then
            If SocialSecurityNoTextBox.Text.Length = 9 Then
                Dim SSNExists As Nullable(Of Boolean)
                Dim BankAccount As dsClientData.tblPayeesAcctsRow
                Dim TempPayeeID As Integer

                SSNExists = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                ' An empty result counts as False in this If, so no prompt is shown.
                If SSNExists Then
                    If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                        TempPayeeID = TblPayeesTableAdapter.GetPayeeID(EntityID, SocialSecurityNoTextBox.Text)
                        TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, TempPayeeID)
                        DsClientData.tblPayeesAccts.Clear()
                        BankAccount = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                        BankAccount.AcctID = 0
                        BankAccount.AcctNumber = ""
                        BankAccount.PayeeID = 0
                        DsClientData.tblPayeesAccts.Rows.Add(BankAccount)

                        TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                        TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, TempPayeeID)
                        SocialSecurityNoTextBox.ReadOnly = True

                        thePayeeID = TempPayeeID
                    Else
                        SocialSecurityNoTextBox.Text = ""
                    End If
                End If

            End If
        End If
    End Sub
End Class
