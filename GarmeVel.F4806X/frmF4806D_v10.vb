' Edits one form record of type "X" together with its payee and the payee's bank accounts. The
' rows are loaded into the typed dataset DsClientData through table adapters that share the tax
' return's OleDb connection. One constructor opens a stored form by ID through LoadData; the other
' adds unsaved payee, form and placeholder account rows without touching the database. SaveData
' runs ValidateData, then stores the payee before the form, because the RowChanged handlers copy
' each new identity into thePayeeID and theF4806XID, and the form row needs that payee ID. Cancel
' and the control's Validating event go through CloseForm's save-or-discard prompt, Save and Print
' call SaveData directly, and OnSaveData or OnDeleted tell the host about a changed payee or a
' removed form.
Imports GarmeVel.PluginInterface
Imports GarmeVel.PluginInterface2
Imports System.Data.OleDb
Public Class frmF4806D_v10

    'Declaration Section
#Region "Declarations"

    ''' <summary>
    ''' The return object from the host; the constructors cast it by MyHostType only to read its
    ''' connection and entity, and it is passed on to TaxReturnContainer and frmBankAccounts.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Entity scope used when seeding new rows and in the SSN duplicate lookups, so the same SSN
    ''' under another entity is not a duplicate.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Defaults to True; only the IEL branch of the constructors can turn it off, so annual and
    ''' parent hosts always get the English texts from GetTextLanguage.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' True only from the second constructor until the first successful SaveData or LoadData;
    ''' ValidateData chooses its duplicate lookups by this flag.
    ''' </summary>
    Private Newform As Boolean = False
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Public so the host can read it; on a new form it stays 0 until tblF4806XRowChange stores the
    ''' identity after the first save.
    ''' </summary>
    Public theF4806XID As Integer
    ''' <summary>
    ''' Set from GetPayeeIDByForm on load, from the payee identity after a first save, or from the
    ''' payee picked in the SSN import; 0 means no payee stored yet, which Button1_Click checks.
    ''' </summary>
    Private thePayeeID As Integer
    ''' <summary>
    ''' Cached from the form row in LoadData; while True the inputs are locked and btnDelete_Click
    ''' does nothing.
    ''' </summary>
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Written into new form rows and passed to CheckIfFormExists, so the duplicate-form lookup is
    ''' limited to this form type.
    ''' </summary>
    Private ThisFormF4806XType As String = "X"
    Private FormDeleted As Boolean = False
    ''' <summary>
    ''' Raised after a save only when the SSN or name differs from the values captured at load, so
    ''' listeners that show payee names can refresh.
    ''' </summary>
    Public Event OnSaveData()
    Public Event OnDeleted()
    ''' <summary>
    ''' Captured in LoadData; on a new form these stay Nothing, and VB compares Nothing as equal to
    ''' an empty string, so any non-empty SSN or name counts as changed after the first save.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

#End Region

#Region "Constructor"
    ''' <summary>
    ''' Opens a stored form: resolves connection and entity from the host-specific return, loads the
    ''' rows by ID, styles the panels, and only then hooks the RowChanged handlers.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)

        ' This call is required by the Windows Form Designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        theF4806XID = F4806XID
        TaxReturn = theTaxReturn

        ' MyHostType decides which return type theTaxReturn is cast to; the last branch covers
        ' IEL.
        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualReturn.FileConnection
            EntityID = AnnualReturn.EntityID
            ' When the host reports another selected entity, the form reloads for its current
            ' theF4806XID; the lambda ignores the selected return and EntityID is not read again.
            AddHandler MyHost1.OnEntitySelectedChanged, Sub(ByVal selectedReturn As AnnualTaxReturn) LoadData()
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim InfoReturn As InformativeTaxReturn = theTaxReturn
            Connection = InfoReturn.FileConnection
            EntityID = InfoReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, Sub(ByVal selectedReturn As InformativeTaxReturn) LoadData()
        Else
            Dim IELReturn As IELTaxReturn = theTaxReturn
            Connection = IELReturn.FileConnection
            EntityID = IELReturn.EntityID
            ' The culture's language must be "en". A UI culture of "en-US" gives "en", so
            ' the screen keeps English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Runs before the RowChanged handlers are attached at the end of this constructor.
        LoadData()

        ' Annual and parent hosts get the full header colours; the IEL branch sets only fonts,
        ' hides CustomPanel3 and swaps the panel headings to Spanish when the UI language isn't
        ' English.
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
            'set fonts of the header text and hide the headertext label and the close button.
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont

            If ENGLanguage = False Then
                Me.CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                Me.CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
            End If
        End If

        ' These handlers copy database identities into new rows after a save; SaveData relies on
        ' the payee handler having run before it sets the form row's PayeeID.
        AddHandler DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange
    End Sub

    ''' <summary>
    ''' Opens a blank form: same host resolution and styling as the other constructor, but instead
    ''' of LoadData it adds unsaved rows, so nothing reaches the database until SaveData.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Newform = True
        TaxReturn = theTaxReturn

        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualReturn.FileConnection
            EntityID = AnnualReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, Sub(ByVal selectedReturn As AnnualTaxReturn) LoadData()
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim InfoReturn As InformativeTaxReturn = theTaxReturn
            Connection = InfoReturn.FileConnection
            EntityID = InfoReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, Sub(ByVal selectedReturn As InformativeTaxReturn) LoadData()
        Else
            ' Only the IEL host reads the UI culture; the other two keep the English default.
            Dim IELReturn As IELTaxReturn = theTaxReturn
            Connection = IELReturn.FileConnection
            EntityID = IELReturn.EntityID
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
            ' For IEL the Print button starts hidden; SaveData shows it once the form is stored.
            btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            'set fonts of the header text and hide the headertext label and the close button.
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont

            If ENGLanguage = False Then
                Me.CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                Me.CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
            End If
        End If

        ' temporal table adapter
        TblPayeesTableAdapter.Connection = Connection
        TblF4806XTableAdapter.Connection = Connection
        TblPayeesAcctsTableAdapter.Connection = Connection

        ' The payee row gets fixed default codes; TypeOfBusiness 1 is the value LoadData maps to
        ' the "000-00-0000" mask. PayeeID is not set here; tblPayeesRowChange replaces any value
        ' of 0 or less with the identity after the insert.
        Dim drPayeesRow As dsClientData.tblPayeesRow = DsClientData.tblPayees.NewtblPayeesRow
        drPayeesRow.EntityID = EntityID
        drPayeesRow.Citizenship = 1
        drPayeesRow.Engaged = True
        drPayeesRow.ImportID = 0
        drPayeesRow.PayeeActive = True
        drPayeesRow.Residency = 1
        drPayeesRow.TypeOfBusiness = 1
        drPayeesRow.TypeOfEntity = 0
        drPayeesRow.TypeOfWithholding = 1
        drPayeesRow.CreatedDateTime = Date.Now
        DsClientData.tblPayees.AddtblPayeesRow(drPayeesRow)

        ' F4806XID 0 marks the row as unsaved, since tblF4806XRowChange only replaces IDs of 0 or
        ' less; PayeeID is set by SaveData after the payee is stored.
        Dim drF4806XRow As dsClientData.tblF4806XRow = DsClientData.tblF4806X.NewtblF4806XRow
        drF4806XRow.F4806XType = ThisFormF4806XType
        drF4806XRow.EntityID = EntityID
        drF4806XRow.F4806XID = 0
        DsClientData.tblF4806X.AddtblF4806XRow(drF4806XRow)

        ' The account list starts with an empty entry whose AcctID is 0; ValidateData reads a
        ' selected value of 0 as no account chosen.
        DsClientData.tblPayeesAccts.Clear()
        Dim drPayeesAcctsRow As dsClientData.tblPayeesAcctsRow = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
        drPayeesAcctsRow.AcctID = 0
        drPayeesAcctsRow.AcctNumber = ""
        drPayeesAcctsRow.PayeeID = 0
        DsClientData.tblPayeesAccts.Rows.Add(drPayeesAcctsRow)
        ' Accepting marks the placeholder Unchanged so it does not count as a pending insert; rows
        ' added later get IsNew True by default.
        DsClientData.tblPayeesAccts.AcceptChanges()
        DsClientData.tblPayeesAccts.IsNewColumn.DefaultValue = True

        AddHandler DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler DsClientData.tblF4806X.RowChanged, AddressOf tblF4806XRowChange

        ' Hidden until SaveData stores the new form and shows it.
        btnDelete.Visible = False

    End Sub

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Cancelling keeps focus in the control when the user picks Cancel in CloseForm's prompt or
    ''' when the save it triggers fails.
    ''' </summary>
    Private Sub frmF4806D_v10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

#End Region

#Region "Procedures"
    ''' <summary>
    ''' Lets the host point this control at another form ID and reload it; the RowChanged handlers
    ''' are not attached again.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Loads in dependency order: payee ID from the form ID, then the account list, the form row
    ''' and the payee row; then locks or unlocks inputs by the e-filed flag and picks the SSN mask.
    ''' Any exception goes to ErrorHandler and stops the load where it happened.
    ''' </summary>
    Private Sub LoadData()
        Try
            ' Whatever LoadData shows is a stored form, so the new-form state is dropped and Print
            ' is offered.
            btnPrint.Visible = True
            Newform = False

            TblPayeesTableAdapter.Connection = Connection
            TblF4806XTableAdapter.Connection = Connection
            TblPayeesAcctsTableAdapter.Connection = Connection

            ' Looked up first because the account list and the payee row are keyed by payee, not
            ' by form.
            thePayeeID = TblF4806XTableAdapter.GetPayeeIDByForm(theF4806XID)
            ClearErrors()

            ' Clearing and re-adding the blank AcctID 0 entry before the fill keeps it first in
            ' the list.
            DsClientData.tblPayeesAccts.Clear()
            Dim drPayeesAcctsRow As dsClientData.tblPayeesAcctsRow = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
            drPayeesAcctsRow.AcctID = 0
            drPayeesAcctsRow.AcctNumber = ""
            drPayeesAcctsRow.PayeeID = 0
            DsClientData.tblPayeesAccts.Rows.Add(drPayeesAcctsRow)

            ' With clearing left on, the fill would empty the table and drop the placeholder just
            ' added.
            TblPayeesAcctsTableAdapter.ClearBeforeFill = False
            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)


            TblF4806XTableAdapter.FillByFormID(DsClientData.tblF4806X, theF4806XID)
            ' The row is taken from the binding source, so that source must point at the filled
            ' form row; the payee row below is read the same way.
            Dim drForm As dsClientData.tblF4806XRow = TblF4806XBindingSource.Current.Row

            TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, thePayeeID)
            Dim drPayee As dsClientData.tblPayeesRow = TblPayeesBindingSource.Current.Row

            ' Kept so each save can decide whether OnSaveData must be raised.
            OriginalSocialSecurity = drPayee.SocialSecurityNo
            OriginalName = drPayee.Name

            Efiled = drForm.EFiled

            'Payees's info
            If drForm.EFiled Then
                ' An e-filed form is read-only: payee fields, account choice, amounts and code
                ' boxes are locked and Delete is disabled; the Else branch unlocks the same
                ' controls, so loading another form starts editable.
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
                F4806Paid10NumericTextBox.ReadOnly = True
                F4806DLine8ACheckBox.Enabled = False
                F4806DLine8BCheckBox.Enabled = False
                F4806DLine8CCheckBox.Enabled = False
                F4806DLine9ACheckBox.Enabled = False
                F4806DLine9BCheckBox.Enabled = False
                F4806DLine9CCheckBox.Enabled = False
                F4806DLine9DCheckBox.Enabled = False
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
                F4806Paid10NumericTextBox.ReadOnly = False
                F4806DLine8ACheckBox.Enabled = True
                F4806DLine8BCheckBox.Enabled = True
                F4806DLine8CCheckBox.Enabled = True
                F4806DLine9ACheckBox.Enabled = True
                F4806DLine9BCheckBox.Enabled = True
                F4806DLine9CCheckBox.Enabled = True
                F4806DLine9DCheckBox.Enabled = True
                btnDelete.Enabled = True
            End If

            ' Both masks hold nine digits, so with literals excluded the text is 9 characters
            ' either way, which is the length ValidateData and the SSN Validating handler test;
            ' "000-00-0000" and "00-0000000" both give 9.
            If drPayee.TypeOfBusiness = 1 Then
                SocialSecurityNoTextBox.Mask = "000-00-0000"
            Else
                SocialSecurityNoTextBox.Mask = "00-0000000"
            End If
            SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
            SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Catches the Commit raised when the adapter update accepts a new payee row, reads the last
    ''' identity on the same connection, and writes it into the row and thePayeeID.
    ''' </summary>
    Private Sub tblPayeesRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

        ' Deleted and detached rows are skipped; only rows still in the table get an identity.
        If (Not e.Row.RowState = DataRowState.Deleted) And (Not e.Row.RowState = DataRowState.Detached) Then
            ' Only IDs of 0 or less are replaced; the AcceptChanges below raises another Commit
            ' for this row, but the ID is then positive, so the handler stops there.
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) <= 0 Then
                ' @@IDENTITY gives the last identity created on this connection, so it must run
                ' right after the insert and before any other insert on it.
                Dim cmd As New OleDbCommand("SELECT @@IDENTITY", TblPayeesTableAdapter.Connection)
                Dim myID As Long = CLng(cmd.ExecuteScalar())
                e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) = myID
                ' Assigning the ID leaves the row Modified; accepting it keeps the next update
                ' from sending the row again.
                e.Row.AcceptChanges()
                thePayeeID = CInt(myID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same identity read-back for the form row; Print and the later duplicate checks use the
    ''' theF4806XID set here.
    ''' </summary>
    Private Sub tblF4806XRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

        If (Not e.Row.RowState = DataRowState.Deleted) And (Not e.Row.RowState = DataRowState.Detached) Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) <= 0 Then
                Dim cmd As New OleDbCommand("SELECT @@IDENTITY", TblF4806XTableAdapter.Connection)
                Dim myID As Long = CLng(cmd.ExecuteScalar())
                e.Row(DsClientData.tblF4806X.F4806XIDColumn.ColumnName) = myID
                e.Row.AcceptChanges()
                theF4806XID = CInt(myID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The payee is stored first so its identity reaches thePayeeID, then the form row takes that
    ''' PayeeID and is stored. Returns False on failed validation or on either update error, leaving
    ''' Newform and the buttons unchanged.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() Then
            'save payee's data
            TblPayeesBindingSource.EndEdit()
            Try
                TblPayeesTableAdapter.Update(DsClientData.tblPayees)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            ' Set payeeID on the form
            Dim drF4806X As dsClientData.tblF4806XRow = TblF4806XBindingSource.Current.Row
            ' On a new form this is the identity just read back; on a stored form it is the loaded
            ' payee, or the one chosen in the SSN import.
            drF4806X.PayeeID = thePayeeID
            'save form's data
            TblF4806XBindingSource.EndEdit()
            Try
                TblF4806XTableAdapter.Update(DsClientData.tblF4806X)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            btnDelete.Visible = True
            btnPrint.Visible = True
            Newform = False
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Favor de verificar los signos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs every check and counts failures instead of stopping at the first, so all marks are
    ''' placed in one pass; returns True only for a count of 0. Some checks query the database, and
    ''' one may prompt and store the bank-account answer.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim Error_Count As Integer = 0
        Dim Line8Amount As Decimal
        Dim Line9Amount As Decimal

        'Basic Info
        'Social Security
        Dim ErrString As String = ""
        ' The SSN text excludes the mask literals, so a complete number is 9 characters.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length <> 9 Then
            Error_Count += 1
            ErrString = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El seguro social está incompleto.")
        ElseIf SocialSecurityNoTextBox.Text.Length = 9 AndAlso ValidSSN(SocialSecurityNoTextBox.Text) = False Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
        End If

        ' A new form with an editable SSN must not reuse an SSN stored for this entity; the SSN
        ' import locks that field, so after an import the check moves to a form for the same payee
        ' and account. Stored forms use the excluding lookup and check the form only when the SSN
        ' is free.
        If Newform Then
            If SocialSecurityNoTextBox.ReadOnly = False Then
                Dim ExistingPayeeID As Integer?
                Try
                    'Check if SSN Exist
                    ExistingPayeeID = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                Catch
                End Try
                ' A failed lookup is swallowed and leaves the nullable empty, which counts as no
                ' duplicate.
                If ExistingPayeeID.HasValue Then
                    Error_Count += 1
                    ErrString = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
                End If
            Else
                'check if the Form already exist.
                Dim ExistingF4806XID As Integer?
                ' SelectedValue is the chosen AcctID, 0 for the blank entry; theF4806XID is 0 on a
                ' new form.
                ExistingF4806XID = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)

                If ExistingF4806XID.HasValue Then
                    Error_Count += 1
                    ErrString = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        Else
            'Check if SSN Exist
            Dim ExistingPayeeID As Integer?
            Try
                ExistingPayeeID = TblPayeesTableAdapter.CheckIfSSNExistsExcludeID(SocialSecurityNoTextBox.Text, thePayeeID, EntityID, theF4806XID)
            Catch
            End Try
            If ExistingPayeeID.HasValue Then
                Error_Count += 1
                ErrString = GetTextLanguage("This Payee Social Security Number Already Exist.", "Este número de seguro social ya existe.")
            Else
                Dim ExistingF4806XID As Integer?
                'check if the Form already exist.
                ExistingF4806XID = TblF4806XTableAdapter.CheckIfFormExists(ThisFormF4806XType, thePayeeID, AcctNumberComboBox.SelectedValue, theF4806XID)

                If ExistingF4806XID.HasValue Then
                    Error_Count += 1
                    ErrString = GetTextLanguage("There is already a form with this Payee and this Account Number.", "Ya esxiste una forma con este Pagador.")
                End If
            End If
        End If
        ' ErrString holds only the last message set above, so with an invalid SSN and a duplicate
        ' form only the duplicate-form text is shown, while Error_Count counts both.
        CEGerror.SetError(SocialSecurityNoTextBox, ErrString)
        ' Each block starts from an empty string; SetError with "" clears that control's mark, so
        ' a passing check removes a mark left by an earlier run.
        ErrString = ""

        'Name
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 3 Then
            ErrString = GetTextLanguage("Please include a minimum of 3 characters for the Payee Name.", "Incluya el menos 3 caracteres para el nombre.")
            Error_Count += 1
        End If
        ' The name message is attached to Label10, not to the text box.
        CEGerror.SetError(Label10, ErrString)
        ErrString = ""

        'addition
        Dim drF4806X As dsClientData.tblF4806XRow = TblF4806XBindingSource.Current.Row
        Line8Amount = F4806Paid08NumericTextBox.Text
        Line9Amount = F4806Paid09NumericTextBox.Text


        'bank account
        If Not BankAnswerCheckBox.Checked Then
            If (AcctNumberComboBox.SelectedValue = 0 AndAlso Line8Amount > 0) Or (AcctNumberComboBox.SelectedValue = 0 AndAlso Line9Amount > 0) Then
                If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                    ' BankAnswer is bound to the form row. Confirming here stores the choice (the
                    ' binding is written, as EndEdit doesn't take a value set in code), so neither
                    ' this prompt nor the account-length check below runs again for this form.
                    BankAnswerCheckBox.Checked = True
                    BankAnswerCheckBox.DataBindings("Checked").WriteValue()
                End If
            End If
        End If

        If Not BankAnswerCheckBox.Checked Then
            If (AcctNumberComboBox.Text.Length < 4 And Line8Amount > 0) Or (AcctNumberComboBox.Text.Length < 4 And Line9Amount > 0) Then
                ErrString = GetTextLanguage("Please include a valid Account Number.", "Debe incluir un número de cuenta bancaria válido.")
                Error_Count += 1
            End If
        End If

        If AcctNumberComboBox.SelectedValue <> 0 And Line9Amount + Line8Amount = 0 Then
            ErrString = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
            Error_Count += 1
        End If

        CEGerror.SetError(Button1, ErrString)
        ErrString = ""

        'Address1
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            ErrString = GetTextLanguage("Please include a minimum of 4 characters for the Address.", "Favor de incluir como mínimo 4 letras en la dirección.")
            Error_Count += 1
        End If
        CEGerror.SetError(Label4, ErrString)
        ErrString = ""

        'City
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf ValidCity(PayeeCityTextBox.Text) = False Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, ErrString)
        ErrString = ""

        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf ValidState(PayeeStateTextBox.Text) = False Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, ErrString)
        ErrString = ""

        'Zip Code
        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Len(Trim(PayeeZipTextBox.Text)) < 5 Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf ValidZipCode(PayeeZipTextBox.Text) = False Then
            Error_Count += 1
            ErrString = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipTextBox, ErrString)
        ErrString = ""

        If Not ValidCheckLine8(IsCheckedLine8or9(8), F4806Paid08NumericTextBox.Text, ErrString) Then
            Error_Count += 1
        End If
        CEGerror.SetError(F4806DLine8ACheckBox, ErrString)
        ErrString = ""

        If ValidAmount4806D(F4806Paid09NumericTextBox.Text, ErrString) = False Then
            Error_Count += 1
        End If
        CEGerror.SetError(F4806Paid09NumericTextBox, ErrString)
        ErrString = ""

        If Not ValidCheckLine9(IsCheckedLine8or9(9), F4806Paid09NumericTextBox.Text, ErrString) Then
            Error_Count += 1
        End If
        CEGerror.SetError(F4806DLine9BCheckBox, ErrString)
        ErrString = ""

        If ValidAmount4806D(F4806Paid10NumericTextBox.Text, ErrString) = False Then
            Error_Count += 1
        End If
        CEGerror.SetError(F4806Paid10NumericTextBox, ErrString)
        ErrString = ""

        'check that the total of the amounts paid is not zero.
        If CDec(F4806Paid01NumericTextBox.Text) + CDec(F4806Paid02NumericTextBox.Text) + CDec(F4806Paid03NumericTextBox.Text) + CDec(F4806Paid04NumericTextBox.Text) + CDec(F4806Paid05NumericTextBox.Text) + CDec(F4806Paid06NumericTextBox.Text) + CDec(F4806Paid07NumericTextBox.Text) + CDec(F4806Paid08NumericTextBox.Text) + CDec(F4806Paid09NumericTextBox.Text) + CDec(F4806Paid10NumericTextBox.Text) = 0 Then
            MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            ErrString = GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero.")
            Error_Count += 1
        End If
        CEGerror.SetError(F4806Paid01NumericTextBox, ErrString)
        ErrString = "Error"

        'Error count message
        If Error_Count > 0 Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Passes with at least 4 characters after trimming and no digit anywhere, e.g. "Ponce" passes,
    ''' "Rio 2" fails on the digit.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        End If
        For Each c As Char In City
            If IsNumeric(c) Then
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Decides whether the control may close: False keeps it open after Cancel or a failed save;
    ''' True otherwise, including after No, which discards pending binding edits. The question is
    ''' asked only when the form row or the payee row has changes.
    ''' </summary>
    Public Function CloseForm() As Boolean
        ' Despite its name this is the current form row's view; IsNew and IsEdit show an unsaved
        ' new row or an open edit.
        Dim PayeeDRV As DataRowView = TblF4806XBindingSource.Current
        Dim PayeeRow As dsClientData.tblPayeesRow
        Dim PayeeEdited As Boolean = False

        ' Row 0 is taken as this form's payee; any state other than Unchanged counts as an edit.
        PayeeRow = DsClientData.tblPayees.Rows(0)
        If PayeeRow.RowState <> DataRowState.Unchanged Then
            PayeeEdited = True
        End If

        If Utilities.DataRowChanged(PayeeDRV.Row) = True Or PayeeEdited = True Then
            If PayeeDRV.IsNew = True Or PayeeDRV.IsEdit = True Or PayeeEdited = True Then
                ' The two button styles add up, 2 + 1 = 3, the Yes/No/Cancel set, which is why the
                ' cases test Yes, No and Cancel.
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Quiere guardar los cambios?"), MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then
                            Return False
                        Else
                            ' Same rule as the Save button: listeners hear of the save only when
                            ' the SSN or name differs from the loaded values.
                            If Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity Or Not NameTextBox.Text = OriginalName Then
                                RaiseEvent OnSaveData()
                            End If
                        End If
                    Case MsgBoxResult.No
                        ' No discards current edits in both binding sources and still lets the
                        ' control close.
                        TblF4806XBindingSource.CancelEdit()
                        TblPayeesBindingSource.CancelEdit()
                End Select
            End If

        End If

        Return True

    End Function
    'Error Providers
    Private Sub ClearErrors()
        ' Clears the payee-field marks before a load or account refresh; ValidateData resets each
        ' of its own marks on every run anyway.
        CEGerror.SetError(SocialSecurityNoTextBox, "")
        CEGerror.SetError(NameTextBox, "")
        CEGerror.SetError(AcctNumberComboBox, "")
        CEGerror.SetError(Label4, "")
        CEGerror.SetError(PayeeCityTextBox, "")
        CEGerror.SetError(PayeeStateTextBox, "")
        CEGerror.SetError(PayeeZipTextBox, "")

    End Sub


    ''' <summary>
    ''' Rejects only amounts strictly between 0 and 1: 0.50 fails, while 0 and 1.00 pass. The text
    ''' passed in converts to Decimal implicitly.
    ''' </summary>
    Private Function ValidAmount4806D(ByVal Amount As Decimal, ByRef strError As String) As Boolean
        If Amount > 0 And Amount < 1 Then
            strError = GetTextLanguage("If you enter a amount here, it must be greater than zero.", "Si entra una cantidad aqui, esta debe ser mayor de cero.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Amount and code must agree: code A checked with amount 0 fails, an amount of 200 with no
    ''' code fails, and both empty or both set passes.
    ''' </summary>
    Private Function ValidCheckLine8(ByVal check As Boolean, ByVal LineAmount As Decimal, ByRef strError As String)
        If (check = False And LineAmount > 0) Or (check = True And LineAmount = 0) Then
            strError = GetTextLanguage("If you selected a code you must enter a amount. If you entered a amount you must select at least one code (A, B or C).", "Si selecciona un codigo, debe entrar una cantidad. Si entro cantidad debe seleccionar un código (A, B o C).")
            Return False
        End If
        Return True

    End Function
    Private Function ValidCheckLine9(ByVal check As Boolean, ByVal LineAmount As Decimal, ByRef strError As String)
        If (check = False And LineAmount > 0) Or (check = True And LineAmount = 0) Then
            strError = GetTextLanguage("If you selected a code you must enter a amount. If you entered a amount you must select at least one code (A, B, C or D).", "Si selecciona un codigo, debe entrar una cantidad. Si entro cantidad debe seleccionar un código (A, B, C o D).")
            Return False
        End If
        Return True

    End Function


    ''' <summary>
    ''' True as soon as any code box of the given line is checked; a line number other than 8 or 9
    ''' falls out of the Select and returns the default False.
    ''' </summary>
    Private Function IsCheckedLine8or9(ByVal LineNo As Short) As Boolean
        Select Case LineNo
            Case 8
                If F4806DLine8ACheckBox.Checked Then
                    Return True
                End If
                If F4806DLine8BCheckBox.Checked Then
                    Return True
                End If
                If F4806DLine8CCheckBox.Checked Then
                    Return True
                End If
                Return False
            Case 9
                If F4806DLine9ACheckBox.Checked Then
                    Return True
                End If
                If F4806DLine9BCheckBox.Checked Then
                    Return True
                End If
                If F4806DLine9CCheckBox.Checked Then
                    Return True
                End If
                If F4806DLine9DCheckBox.Checked Then
                    Return True
                End If
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Chooses by ENGLanguage, so only an IEL host in a non-English UI culture sees Spanish.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
    'Valid SSN
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        ' A 9-digit value that Utilities reports as repetitive or consecutive is refused;
        ' ValidateData calls this only once the length is 9.
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Passes only all-digit values that are not among the listed patterns and are 5 or 9 long,
    ''' e.g. "00918" passes, "12345" is listed, and a 7-digit value fails the length test.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        Dim intLoop As Integer

        'check valid numeric
        For intLoop = 1 To Zip.Length
            ' Mid is 1-based and reads one character at a time, so any space, dash or letter
            ' fails.
            If Not IsNumeric(Mid(Zip, intLoop, 1)) Then
                Return False
            End If
        Next

        'check number patterns
        Dim zipcode As String = Zip
        Select Case zipcode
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

        'check length
        If Zip.Trim.Length = 5 Or Zip.Trim.Length = 9 Then Return True Else Return False
    End Function
    'Checks a state
    Private Function ValidState(ByVal State As String) As Boolean
        ' Exactly 2 characters after trimming and no digit, e.g. "PR" passes, "P1" and "PRI" fail.
        If State.Trim.Length = 2 Then
            For Each c As Char In State
                If IsNumeric(c) Then
                    Return False
                End If
            Next

        Else
            Return False
        End If

        Return True
    End Function
#End Region

#Region "Button Events"
    ''' <summary>
    ''' Confirms a successful save and tells listeners only when the SSN or name changed; a failed
    ''' save has already shown its own message.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() = True Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            'Data was successfully saved
            If Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity Or Not NameTextBox.Text = OriginalName Then
                RaiseEvent OnSaveData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' CloseForm asks about unsaved changes first; if it allows closing, validation is turned off
    ''' for this control and its entry in the return's container is disposed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() = True Then
            CausesValidation = False
            TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Printing always saves first, so a new form has its ID from tblF4806XRowChange before the
    ''' report rows are read by theF4806XID.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() = True Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

            'In case we want to refresh the payee's combo box in other forms.
            If Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity Or Not NameTextBox.Text = OriginalName Then
                'Data was successfully saved
                RaiseEvent OnSaveData()
            End If

            'print
            Dim p As New Printpdf
            ' A separate dataset keeps the report tables apart from the rows bound to this screen.
            Dim ds As New dsClientData

            'Load a temporal table adapter for the report
            Dim r4806XTableAdapter As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            'Create a temporal table adapter for the report's basic Info (missing in rpt file)
            Dim rTableAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter

            rTableAdapter.Connection = Connection
            r4806XTableAdapter.Connection = Connection
            ' Report rows are read by form ID and basic info by entity, both on the return's
            ' connection.
            r4806XTableAdapter.FillByFormID(ds.tblF4806X_rpt, theF4806XID)
            rTableAdapter.Fill(ds.tblBasicInfo, EntityID)
            ' The type code passed is the same "X" kept in ThisFormF4806XType.
            p.Print(ds, "X")


        End If
    End Sub

    ''' <summary>
    ''' Acts only on a form that isn't e-filed and after two confirmations; the stored form is
    ''' removed by ID and OnDeleted is raised before the control is disposed.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Efiled = False Then
            If MsgBox(String.Format(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro que desea borrar este formulario?")), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrado, los datos serán eliminados. ¿Desea continuar?"), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                    Try
                        TblF4806XTableAdapter.Connection = Connection
                        TblF4806XTableAdapter.DeleteForm(theF4806XID)
                        FormDeleted = True
                        RaiseEvent OnDeleted()
                    Catch ex As Exception
                        ErrorHandler(ex)
                    End Try
                    ' Runs after the Try, so the control is disposed even when the delete raised
                    ' an error that ErrorHandler handled.
                    TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()
                End If
            End If
        End If
    End Sub

#End Region

#Region "KeyDown"
    ''' <summary>
    ''' Passes each key press through Utilities.KeyEvent and replays the result with SendKeys.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub
#End Region

    ''' <summary>
    ''' Accounts belong to a stored payee, so the dialog opens only once thePayeeID is above 0;
    ''' otherwise its result is set to Cancel so the refresh below is skipped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'bank entry
        Dim frm As New frmBankAccounts(TaxReturn, thePayeeID)
        If thePayeeID > 0 Then
            frm.ShowDialog()
        Else
            MsgBox(GetTextLanguage("Please save this record then you can add an Account Number", "Debe guardar este formulario antes de añadir el número de cuenta."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            frm.DialogResult = DialogResult.Cancel
        End If

        ' After OK the account list is rebuilt as in LoadData: the blank AcctID 0 entry first,
        ' then the payee's accounts appended.
        If frm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            TblPayeesAcctsTableAdapter.Connection = Connection

            ClearErrors()
            DsClientData.tblPayeesAccts.Clear()
            Dim drPayeesAcctsRow As dsClientData.tblPayeesAcctsRow = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
            drPayeesAcctsRow.AcctID = 0
            drPayeesAcctsRow.AcctNumber = ""
            drPayeesAcctsRow.PayeeID = 0
            DsClientData.tblPayeesAccts.Rows.Add(drPayeesAcctsRow)

            TblPayeesAcctsTableAdapter.ClearBeforeFill = False

            TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, thePayeeID)

        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' IEL hosts only: once 9 digits are typed, an SSN already stored for this entity offers to
    ''' import that payee and its accounts instead of entering them again.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoTextBox.Validating
        If MyHostType = ReturnType.IEL Then
            If SocialSecurityNoTextBox.Text.Length = 9 Then
                Dim Existing As Boolean?
                Dim drPayeeAcct As dsClientData.tblPayeesAcctsRow

                'Check if SSN Exist
                Existing = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoTextBox.Text, thePayeeID, EntityID)
                ' An empty lookup result leaves Existing empty, which If treats as False, so no
                ' prompt appears.
                If Existing Then 'raise the message
                    If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                        'import data
                        Dim OriginalID As Integer
                        ' The import switches the screen to the stored payee: its row and account
                        ' list are refilled, the SSN field is locked and thePayeeID points at it,
                        ' so ValidateData then looks for a duplicate form rather than a duplicate
                        ' SSN.
                        OriginalID = TblPayeesTableAdapter.GetPayeeID(EntityID, SocialSecurityNoTextBox.Text)
                        TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, OriginalID)

                        'Bank Accounts
                        DsClientData.tblPayeesAccts.Clear()
                        drPayeeAcct = DsClientData.tblPayeesAccts.NewtblPayeesAcctsRow
                        drPayeeAcct.AcctID = 0
                        drPayeeAcct.AcctNumber = ""
                        drPayeeAcct.PayeeID = 0
                        DsClientData.tblPayeesAccts.Rows.Add(drPayeeAcct)
                        TblPayeesAcctsTableAdapter.ClearBeforeFill = False
                        TblPayeesAcctsTableAdapter.Fill(DsClientData.tblPayeesAccts, OriginalID)

                        SocialSecurityNoTextBox.ReadOnly = True
                        thePayeeID = OriginalID

                    Else
                        ' Declining clears the typed SSN, so a different number has to be entered.
                        SocialSecurityNoTextBox.Text = ""
                        'no import data
                    End If

                End If
            End If
        End If
    End Sub
End Class
