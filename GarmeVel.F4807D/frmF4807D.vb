''' <summary>
''' Edits one F4807D record and its payee row on a typed DataSet, using the OleDb connection and
''' entity ID taken from the tax return object whose concrete type depends on the host type. The
''' first constructor starts a blank record and hooks row-change handlers that read back database
''' identities after inserts. The second constructor loads an existing record by ID. SaveData
''' validates the fields, then writes the payee before the F4807D row so the new payee ID can be
''' copied into it. CloseForm guards leaving the control with a save prompt, and an e-filed record
''' is shown read-only and cannot be deleted.
''' </summary>
Public Class frmF4807D

    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Kept untyped because it can be any of three return types; the constructors cast it by host
    ''' type, and it is passed back to modUtilities when closing forms or finding the container
    ''' panel.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Stamped on new rows and used to scope the SSN duplicate lookup.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Starts True and is changed only in the IEL branch of the constructors; GetTextLanguage reads
    ''' it for every message.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' True after the new-record constructor, and set to False by LoadData or a successful save.
    ''' </summary>
    Private NewForm As Boolean
    Private BankAccountPending As Boolean = True

    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Key of the record shown; 0 for a new record until tblF4807DRowChange stores the identity
    ''' after the first insert. LoadData, delete and print all use it.
    ''' </summary>
    Public theF4807DID As Integer
    ''' <summary>
    ''' Set from the loaded row, from the identity after a payee insert, or from an imported payee;
    ''' SaveData copies it into the F4807D row.
    ''' </summary>
    Public thePayeeID As Integer
    ''' <summary>
    ''' Raised after each successful save from Save, Print or the CloseForm prompt.
    ''' </summary>
    Public Event OnSaveData()
    Public Event OnDeleted()
    ''' <summary>
    ''' Once set, CloseForm returns True at once, so a deleted record never triggers the save
    ''' prompt.
    ''' </summary>
    Dim FormDeleted As Boolean = False
    ''' <summary>
    ''' Copied from the loaded row; while True the delete button does nothing.
    ''' </summary>
    Dim Efiled As Boolean = False

#Region "Methods"

    ''' <summary>
    ''' Builds the control for a record that does not yet exist in the database.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.TaxReturn = theTaxReturn

        ' LoadData is not called here, so this stays True until the first save.
        NewForm = True

        ' The cast in each branch throws InvalidCastException if the object does not match the
        ' host type. Each host's entity-change event reruns LoadData with the current theF4807DID.
        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualReturn.FileConnection
            EntityID = AnnualReturn.EntityID
            AddHandler modUtilities.MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            Dim InfReturn As InformativeTaxReturn = theTaxReturn
            Connection = InfReturn.FileConnection
            EntityID = InfReturn.EntityID
            AddHandler modUtilities.MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim IELreturn As IELTaxReturn = theTaxReturn
            Connection = IELreturn.FileConnection
            EntityID = IELreturn.EntityID
            AddHandler modUtilities.MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            ' The culture's language is compared, so a UI culture of "en-US" keeps the English
            ' texts too. The other hosts always stay in English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' The IEL layout hides print, the duplicate check box and its panel, and sets only the
        ' heading fonts, not the heading colors.
        If modUtilities.MyHostType = modUtilities.ReturnType.IEL Then
            Me.btnPrint.Visible = False
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CustomPanel3.Visible = False
            Me.F4807DDupCheckBox.Visible = False
            Me.Label34.Visible = False
        Else
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel_PayeeInfo.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

        ' Both adapters share one connection so that the SELECT @@IDENTITY in the row-change
        ' handlers runs on the same connection as the insert it follows.
        TblF4807DTableAdapter.Connection = Connection
        TblPayeesTableAdapter.Connection = Connection

        'Add Payee Record
        Dim Payee As dsClientData.tblPayeesRow = DsClientData.tblPayees.NewtblPayeesRow()
        Payee.EntityID = EntityID
        Payee.Citizenship = 0
        Payee.Residency = 0
        Payee.TypeOfEntity = 0
        Payee.TypeOfWithholding = 0
        Payee.TypeOfBusiness = 0
        DsClientData.tblPayees.AddtblPayeesRow(Payee)

        'Add F4807D Record
        Dim F4807DRow As dsClientData.tblF4807DRow = DsClientData.tblF4807D.NewtblF4807DRow
        F4807DRow.EntityID = EntityID
        ' 0 marks the row as not yet saved; tblF4807DRowChange looks for this value on commit and
        ' replaces it with the identity.
        F4807DRow.F4807DID = 0
        DsClientData.tblF4807D.AddtblF4807DRow(F4807DRow)

        ' These handlers are added only in this constructor, so identity read-back happens only
        ' for records created in this control.
        AddHandler DsClientData.tblPayees.RowChanged, AddressOf tblPayeesRowChange
        AddHandler DsClientData.tblF4807D.RowChanged, AddressOf tblF4807DRowChange
        ' Stays hidden until SaveData succeeds, since there is no database row to delete yet.
        Me.btnDelete.Visible = False

    End Sub

    ''' <summary>
    ''' Builds the control for an existing record and loads it before styling.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object, ByVal F4807DID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.theF4807DID = F4807DID
        Me.TaxReturn = theTaxReturn

        If modUtilities.MyHostType = modUtilities.ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualReturn.FileConnection
            EntityID = AnnualReturn.EntityID
            AddHandler modUtilities.MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf modUtilities.MyHostType = modUtilities.ReturnType.PARENT Then
            Dim InfReturn As InformativeTaxReturn = theTaxReturn
            Connection = InfReturn.FileConnection
            EntityID = InfReturn.EntityID
            AddHandler modUtilities.MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim IELreturn As IELTaxReturn = theTaxReturn
            Connection = IELreturn.FileConnection
            EntityID = IELreturn.EntityID
            AddHandler modUtilities.MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Fills the dataset, sets thePayeeID and Efiled, and applies the read-only state. On the
        ' IEL host it also sets the headings for the chosen language.
        LoadData()

        ' Unlike the new-record constructor, the print button is not hidden here; LoadData has
        ' already made it visible.
        If modUtilities.MyHostType = modUtilities.ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CustomPanel3.Visible = False
            Me.F4807DDupCheckBox.Visible = False
            Me.Label34.Visible = False
        Else
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel_PayeeInfo.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

    End Sub

    ''' <summary>
    ''' Keeps focus in the control when the user cancels the save prompt or the save fails.
    ''' </summary>
    Private Sub frmF4807D_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Works only for records not e-filed; the user must confirm with OK before DeleteForm runs on
    ''' theF4807DID.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If Not Efiled Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrada, la información se perderá. ¿Quiere continuar?"), vbCritical Or vbOKCancel Or vbQuestion, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                'Ask the user if he really wants to delete this form.
                Try
                    TblF4807DTableAdapter.Connection = Connection
                    TblF4807DTableAdapter.DeleteForm(Me.theF4807DID)
                    ' Set before other forms are closed, so any CloseForm call reached from here
                    ' skips the save prompt.
                    FormDeleted = True

                    modUtilities.CloseAllOpenedForms(TaxReturn)
                    RaiseEvent OnDeleted()

                Catch ex As Exception
                    ' On a failed delete FormDeleted stays False, so the CloseForm call below may
                    ' still ask to save.
                    modUtilities.MyErrorHandler(ex)
                End Try

            Else
                Exit Sub
            End If
            ' After a successful delete this returns True at once because FormDeleted is set.
            Me.CloseForm()
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            RaiseEvent OnSaveData()
        End If
    End Sub

    ''' <summary>
    ''' Saving first means the report is filled from the database with the current edits, and a new
    ''' record already has its identity in theF4807DID.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        'Code here to Save the form then Print the form.
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            RaiseEvent OnSaveData()
            Dim printF4807D As New Printpdf
            Dim printDs As New dsClientData
            Dim printTa As New dsClientDataTableAdapters.tblRptF4807DTableAdapter
            Dim printBasicInfoTa As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            printBasicInfoTa.Connection = Connection
            printTa.Connection = Connection
            ' Filled into a separate dataset, so the form's own DsClientData and bindings are left
            ' as they are.
            printTa.FillByID(printDs.tblRptF4807D, theF4807DID)
            printF4807D.Print(printDs, False)
        End If

    End Sub

    ''' <summary>
    ''' Removes this control by clearing its container, but only after CloseForm allows it.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If CloseForm() = False Then Exit Sub

        Dim TaxReturnContainer As Panel
        TaxReturnContainer = modUtilities.MyTaxReturnContainer(TaxReturn)
        TaxReturnContainer.Controls.Clear()

    End Sub

    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Each key is mapped by Utilities.KeyEvent and sent again as keystrokes.
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Reads back the identity of a freshly inserted F4807D row.
    ''' </summary>
    Private Sub tblF4807DRowChange(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs)

        ' Deleted and detached rows are skipped because their current values cannot be read.
        If e.Row.RowState <> DataRowState.Deleted And e.Row.RowState <> DataRowState.Detached Then
            ' Commit fires when the adapter accepts the row after Update. An ID still 0 means this
            ' was the insert, for example a new record saved as identity 57 gets F4807DID 57, so
            ' later print and delete use 57.
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblF4807D.F4807DIDColumn.ColumnName) = 0 Then
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", TblF4807DTableAdapter.Connection)
                Dim lngId As Long = cmd.ExecuteScalar()
                e.Row(DsClientData.tblF4807D.F4807DIDColumn.ColumnName) = lngId
                theF4807DID = lngId
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switches the control to another record by ID and reloads everything, including the read-only
    ''' state.
    ''' </summary>
    Public Sub ReloadData(ByVal F4807DID As Integer)
        theF4807DID = F4807DID
        LoadData()
    End Sub

    Private Sub ClearErrors()
    End Sub

    ''' <summary>
    ''' Loads the F4807D row by theF4807DID, then the payee row that it references. Any failure,
    ''' such as an ID with no row, which leaves Current as Nothing, goes to MyErrorHandler.
    ''' </summary>
    Private Sub LoadData()

        Try
            NewForm = False
            Me.btnPrint.Visible = True
            TblPayeesTableAdapter.Connection = Connection
            TblF4807DTableAdapter.Connection = Connection
            TblF4807DTableAdapter.FillByID(DsClientData.tblF4807D, theF4807DID)

            Dim currF4807D As dsClientData.tblF4807DRow
            currF4807D = DirectCast(DirectCast(TblF4807DBindingSource.Current, DataRowView).Row, dsClientData.tblF4807DRow)
            ' The payee fill depends on the F4807D row being loaded first, since its PayeeID
            ' chooses the payee.
            TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, currF4807D.PayeeID)

            Dim tblF4807D As dsClientData.tblF4807DRow
            tblF4807D = DirectCast(DirectCast(TblF4807DBindingSource.Current, DataRowView).Row, dsClientData.tblF4807DRow)
            thePayeeID = tblF4807D.PayeeID

            'Do not allow the changed if record has been submitted.
            'Enabled the form depending if had been efiled (printed)
            Efiled = tblF4807D.EFiled
            ' Both branches set every field, because LoadData can run again for a different record
            ' through ReloadData or an entity change.
            If tblF4807D.EFiled Then
                SocialSecurityNoMaskedTextBox.ReadOnly = True
                NameTextBox.ReadOnly = True
                PayeeAddress1TextBox.ReadOnly = True
                PayeeAddress2TextBox.ReadOnly = True
                PayeeCityTextBox.ReadOnly = True
                PayeeStateTextBox.ReadOnly = True
                PayeeZipMaskedTextBox.ReadOnly = True
                CustomerNoTextBox.ReadOnly = True

                Line01AccTextBox.ReadOnly = True
                Line01TotNumericTextBox.ReadOnly = True
                Line01IntNumericTextBox.ReadOnly = True
                Line02AccTextBox.ReadOnly = True
                Line02TotNumericTextBox.ReadOnly = True
                Line02IntNumericTextBox.ReadOnly = True
                Line03AccTextBox.ReadOnly = True
                Line03TotNumericTextBox.ReadOnly = True
                Line03IntNumericTextBox.ReadOnly = True
                Line04AccTextBox.ReadOnly = True
                Line04TotNumericTextBox.ReadOnly = True
                Line04IntNumericTextBox.ReadOnly = True
                Line05AccTextBox.ReadOnly = True
                Line05TotNumericTextBox.ReadOnly = True
                Line05IntNumericTextBox.ReadOnly = True
                Line06AccTextBox.ReadOnly = True
                Line06TotNumericTextBox.ReadOnly = True
                Line06IntNumericTextBox.ReadOnly = True
                Line07AccTextBox.ReadOnly = True
                Line07TotNumericTextBox.ReadOnly = True
                Line07IntNumericTextBox.ReadOnly = True
                Line08AccTextBox.ReadOnly = True
                Line08TotNumericTextBox.ReadOnly = True
                Line08IntNumericTextBox.ReadOnly = True
                Line09AccTextBox.ReadOnly = True
                Line09TotNumericTextBox.ReadOnly = True
                Line09IntNumericTextBox.ReadOnly = True
                Line10AccTextBox.ReadOnly = True
                Line10TotNumericTextBox.ReadOnly = True
                Line10IntNumericTextBox.ReadOnly = True
                Me.btnDelete.Enabled = False

            Else

                SocialSecurityNoMaskedTextBox.ReadOnly = False
                NameTextBox.ReadOnly = False
                PayeeAddress1TextBox.ReadOnly = False
                PayeeAddress2TextBox.ReadOnly = False
                PayeeCityTextBox.ReadOnly = False
                PayeeStateTextBox.ReadOnly = False
                PayeeZipMaskedTextBox.ReadOnly = False
                CustomerNoTextBox.ReadOnly = False

                Line01AccTextBox.ReadOnly = False
                Line01TotNumericTextBox.ReadOnly = False
                Line01IntNumericTextBox.ReadOnly = False
                Line02AccTextBox.ReadOnly = False
                Line02TotNumericTextBox.ReadOnly = False
                Line02IntNumericTextBox.ReadOnly = False
                Line03AccTextBox.ReadOnly = False
                Line03TotNumericTextBox.ReadOnly = False
                Line03IntNumericTextBox.ReadOnly = False
                Line04AccTextBox.ReadOnly = False
                Line04TotNumericTextBox.ReadOnly = False
                Line04IntNumericTextBox.ReadOnly = False
                Line05AccTextBox.ReadOnly = False
                Line05TotNumericTextBox.ReadOnly = False
                Line05IntNumericTextBox.ReadOnly = False
                Line06AccTextBox.ReadOnly = False
                Line06TotNumericTextBox.ReadOnly = False
                Line06IntNumericTextBox.ReadOnly = False
                Line07AccTextBox.ReadOnly = False
                Line07TotNumericTextBox.ReadOnly = False
                Line07IntNumericTextBox.ReadOnly = False
                Line08AccTextBox.ReadOnly = False
                Line08TotNumericTextBox.ReadOnly = False
                Line08IntNumericTextBox.ReadOnly = False
                Line09AccTextBox.ReadOnly = False
                Line09TotNumericTextBox.ReadOnly = False
                Line09IntNumericTextBox.ReadOnly = False
                Line10AccTextBox.ReadOnly = False
                Line10TotNumericTextBox.ReadOnly = False
                Line10IntNumericTextBox.ReadOnly = False
                Me.btnDelete.Enabled = True
            End If
            ' Spanish headings apply only to the IEL host, the only one where ENGLanguage can be
            ' False.
            If modUtilities.MyHostType = modUtilities.ReturnType.IEL Then
                Me.F4807DDupCheckBox.Visible = False
                Me.Label34.Visible = False
                If ENGLanguage = False Then
                    Me.CollapsablePanel_PayeeInfo.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                    Me.CollapsablePanel1.HeaderText = "INFORMACION DEL PAGADOR"
                End If
            End If
        Catch ex As Exception
            modUtilities.MyErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when validation passes and both tables update. Payees are written first,
    ''' then the F4807D row.
    ''' </summary>
    Private Function SaveData() As Boolean

        Dim tblF4807D As dsClientData.tblF4807DRow

        If ValidateData() = True Then
            ' EndEdit pushes pending edits from the bound controls into the row so Update sees
            ' them.
            TblPayeesBindingSource.EndEdit()
            Try
                ' For a new payee, tblPayeesRowChange sets thePayeeID during this Update, for
                ' example to 12, and that value is copied into the F4807D row below.
                TblPayeesTableAdapter.Update(DsClientData.tblPayees)
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On a payee failure the F4807D row is not written and the raw exception text is
                ' shown.
                Return False
            End Try
            tblF4807D = DirectCast(DirectCast(TblF4807DBindingSource.Current, DataRowView).Row, dsClientData.tblF4807DRow)
            tblF4807D.PayeeID = thePayeeID
            TblF4807DBindingSource.EndEdit()
            Try
                TblF4807DTableAdapter.Update(DsClientData.tblF4807D)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            ' After the first save the record exists, so delete and print become available.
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
    ''' Checks every field even after an earlier one fails, so each control gets its own message.
    ''' Returns True only when no errors are counted.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim ErrorCounter As Integer = 0
        Dim ErrorMsg As String = ""
        ''Social Security
        If String.IsNullOrEmpty(SocialSecurityNoMaskedTextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe incluir el seguro social de quien recibe el pago.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Replace("-", "").Length <> 9 Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El número de seguro social está incompleto.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Length = 9 Then
            If ValidSSN(SocialSecurityNoMaskedTextBox.Text) = False Then
                ErrorCounter += 1
                ErrorMsg = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
            End If
        End If
        ' An empty message clears an earlier error icon; ErrorMsg is reset so one field's message
        ' never carries into the next.
        CEGerror.SetError(SocialSecurityNoMaskedTextBox, ErrorMsg)
        ErrorMsg = ""
        ''Name
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Payee's Name Missing.", "Debe incluir el nombre de quien recibe el pago.")
        ElseIf NameTextBox.Text.Length < 2 Then
            ErrorMsg = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            ErrorCounter += 1
        End If
        CEGerror.SetError(NameTextBox, ErrorMsg)
        ErrorMsg = ""
        ''PayeeAddress1TextBox
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            ErrorMsg = GetTextLanguage("Please include a minimum of 4 characters for the Address.", "Debe incluir al menos 4 caracteres en la dirección.")
            ErrorCounter += 1
        End If
        CEGerror.SetError(PayeeAddress1TextBox, ErrorMsg)
        ErrorMsg = ""
        ''City
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf ValidCity(PayeeCityTextBox.Text) = False Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, ErrorMsg)
        ErrorMsg = ""
        ''PayeeStateTextBox
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf ValidState(PayeeStateTextBox.Text) = False Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, ErrorMsg)
        ErrorMsg = ""
        ''PayeeZipMaskedTextBox
        If String.IsNullOrEmpty(PayeeZipMaskedTextBox.Text) Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipMaskedTextBox.Text).Length < 5 Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf ValidZipCode(PayeeZipMaskedTextBox.Text) = False Then
            ErrorCounter += 1
            ErrorMsg = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipMaskedTextBox, ErrorMsg)
        ErrorMsg = ""
        ''Customer # 
        If CustomerNoTextBox.Text.Trim.Length > 0 And CustomerNoTextBox.Text.Length < 4 Then
            ErrorMsg = GetTextLanguage("If you include the Customer Number, it must be at least 4 characters.", "Si incluye el Número de Cliente, debe ser de al menos 4 caracteres.")
            ErrorCounter += 1
        End If
        CEGerror.SetError(Label9, ErrorMsg)
        ErrorMsg = ""
        If ErrorCounter > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Picks the English or Spanish text by ENGLanguage; only the IEL host can choose Spanish.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    Private Function ValidSSN(ByVal SSN As String) As Boolean
        'Check SSN for multiple consecutive or repetitive
        'numbers. If any are encountered assume SSN not valid

        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Needs exactly two characters after trimming and no numeric character, so "PR" passes and
    ''' "P1" fails.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length <> 2 Then
            Return False
        Else
            Dim TextChar As Char
            For Each TextChar In State
                If IsNumeric(TextChar) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Needs at least four characters after trimming and no digits, so "Ponce" passes and "Area 5"
    ''' fails.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        Else
            Dim TextChar As Char
            For Each TextChar In City
                If IsNumeric(TextChar) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Rejects any non-digit character, then known filler values, then any length other than 5 or
    ''' 9. For example "00907" passes, "12345" is rejected as filler, and "123456" fails on length.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        For i As Integer = 1 To Zip.Length
            If Not IsNumeric(Mid(Zip, i, 1)) Then Return False
        Next
        Select Case Zip
            ' Repeated single digits and ascending runs in both 5 and 9 digit forms.
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False
        End Select
        'Check length =5 or 9
        If Not ((Zip.Trim.Length = 5) Or (Zip.Trim.Length = 9)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True when the control may be left. The save prompt appears only if the row has
    ''' changes.
    ''' </summary>
    Public Function CloseForm() As Boolean
        If FormDeleted Then Return True
        Dim currView As DataRowView = TblF4807DBindingSource.Current

        'Added this code line to determine if a row changed on the tblF4807D table.
        Dim currF4807D As dsClientData.tblF4807DRow = DsClientData.tblF4807D.Rows(0)
        Dim TblF4807DChanged As Boolean = False

        If currF4807D.RowState <> DataRowState.Unchanged Then
            TblF4807DChanged = True
        End If

        ' The prompt needs both a changed row and a pending new or edit state, or a table row that
        ' is not Unchanged.
        If ((Utilities.DataRowChanged(currView.Row) = True) Or TblF4807DChanged = True) Then
            If currView.IsNew = True Or currView.IsEdit = True Or TblF4807DChanged = True Then
                'ask user if he wants to save changes
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "Desea guardar los cambios?"), vbAbortRetryIgnore Or vbOKCancel Or vbQuestion, My.Settings.MsgBoxTitle)
                    ' Cancel keeps the control open. No cancels the pending binding edit. Yes
                    ' returns False if the save fails. Any other result falls through and allows
                    ' closing.
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.No
                        TblF4807DBindingSource.CancelEdit()
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then
                            Return False
                        End If
                        RaiseEvent OnSaveData()
                End Select
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Works the same way as tblF4807DRowChange for payees; the thePayeeID it sets is what SaveData
    ''' links into the F4807D row.
    ''' </summary>
    Private Sub tblPayeesRowChange(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If e.Row.RowState <> DataRowState.Deleted And e.Row.RowState <> DataRowState.Detached Then
            If e.Action = DataRowAction.Commit And e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) = 0 Then
                Dim cmd As New OleDb.OleDbCommand("SELECT @@IDENTITY", TblPayeesTableAdapter.Connection)
                Dim lngId As Long = cmd.ExecuteScalar()
                e.Row(DsClientData.tblPayees.PayeeIDColumn.ColumnName) = lngId
                thePayeeID = lngId
            End If
        End If
    End Sub

    ''' <summary>
    ''' IEL host only: when a 9-character SSN is left, it looks for a payee with the same SSN in
    ''' this entity. If the user imports it, the form switches to that payee's row and ID and locks
    ''' the SSN. If the user declines, the SSN is cleared, so ValidateData will flag it as missing.
    ''' </summary>
    Private Sub SocialSecurityNoTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SocialSecurityNoMaskedTextBox.Validating

        If modUtilities.MyHostType = modUtilities.ReturnType.IEL Then
            If SocialSecurityNoMaskedTextBox.Text.Length = 9 Then

                Dim Existing As Boolean = TblPayeesTableAdapter.CheckIfSSNExists(SocialSecurityNoMaskedTextBox.Text, thePayeeID, EntityID)
                Dim theId As Integer

                If Existing = True Then
                    If MsgBox(GetTextLanguage("This payee information already exists on another form. Do you wish to import the information?", "La información de este proveedor ya existe en otro formulario. ¿Desea traer la información?."), MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then

                        'Find the PayeeID
                        theId = TblPayeesTableAdapter.GetPayeeID(EntityID, SocialSecurityNoMaskedTextBox.Text)
                        TblPayeesTableAdapter.FillBy(DsClientData.tblPayees, theId)
                        SocialSecurityNoMaskedTextBox.ReadOnly = True
                        ' Adopting the existing ID makes SaveData link the F4807D row to that
                        ' payee instead of adding a new one.
                        thePayeeID = theId
                    Else
                        SocialSecurityNoMaskedTextBox.Text = ""
                    End If

                End If

            End If
        End If

    End Sub

#End Region

End Class
