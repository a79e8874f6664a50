' Edits one tblF4807Dc record inside a tax return host, reading and writing through an OleDb
' connection taken from the return object. The constructor picks the connection and entity from
' one of three return types by MyHostType, hooks the host's entity selection to LoadData, loads
' the row and then styles the panel. Save, print and the close prompt all go through SaveData,
' which runs ValidateData first and writes through the table adapter only when no field error was
' counted. OriginalSocialSecurity and OriginalName, captured at load, decide whether OnSaveData is
' raised after a save. FormDeleted, set after a delete, lets CloseForm return without prompting.
Imports System.Data.OleDb

Public Class frmF4807Dc
    ''' <summary>
    ''' Held as Object because it may be any of the three return types; btnCancel passes it to
    ''' MyTaxReturnContainer.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Key for the basic information table when printing; it is not used to select the record
    ''' itself.
    ''' </summary>
    Private EntityID As Integer

    ''' <summary>
    ''' Starts True and is changed only in the IEL branch of the constructor; GetTextLanguage reads
    ''' it for every message.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Key of the record that is filled, deleted and printed; ReloadData replaces it.
    ''' </summary>
    Public theF4807DID As Integer
    ''' <summary>
    ''' Set after a successful delete so CloseForm returns True without reading the removed row;
    ''' ReloadData clears it.
    ''' </summary>
    Private FormDeleted As Boolean = False


    Public Event OnSaveData()
    Public Event OnDeleted()

    ''' <summary>
    ''' Payee number and name as last loaded or saved; each save compares the boxes against them to
    ''' decide whether OnSaveData is raised.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

    Public Sub New(ByVal theTaxReturn As Object, ByVal F4807DID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        theF4807DID = F4807DID

        TaxReturn = theTaxReturn
        ' Each host type exposes its own OnEntitySelectedChanged, and LoadData is attached to it,
        ' so a new entity selection refills the row for the current theF4807DID.
        If MyHostType = ReturnType.ANNUAL Then
            Dim MyTaxReturn As AnnualTaxReturn = theTaxReturn
            Connection = MyTaxReturn.FileConnection
            EntityID = MyTaxReturn.EntityID
            'Handle Entity Selection 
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
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData

            ' Language is read only for the IEL host, and ANNUAL and PARENT hosts stay English.
            ' The culture's language is compared, so "en-US" selects English too.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Runs after Connection has been set in every branch above, because LoadData assigns it to
        ' the adapter before filling.
        LoadData()
        If MyHostType = ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont

            ' On IEL returns the business type, amended flag and amended date are hidden; SaveData
            ' then sets the amended values itself.
            CustomPanel3.Visible = False
            Label10.Visible = False
            TypeOfBusinessComboBox.Visible = False
            Label33.Visible = False
            F4807CAmendedCheckBox.Visible = False
            Label4.Visible = False
            AmendedDateTextBox.Visible = False

            ' Only the IEL branch can leave ENGLanguage False, so the Spanish headers appear only
            ' there.
            If ENGLanguage = False Then
                CollapsablePanel_PayeeInfo.HeaderText = "Información de Quien Recibe el Pago"
                CollapsablePanel1.HeaderText = "Información de Pago or Arrendamiento de Automoviles"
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
    ''' Setting e.Cancel keeps focus on this panel while
    ''' CloseForm reports unsaved changes that were not resolved.
    ''' </summary>
    Private Sub frmF4807Dc_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        ' CloseForm returns False when the user cancels the save prompt or the chosen save fails
        ' validation.
        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' Both prompts must be accepted, Yes and then Ok; refusing either leaves the record and
        ' the panel untouched.
        If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro que desea borrar esta forma?"), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes _
    AndAlso MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrada, la información no podrá ser recuperada. ¿Quiere continuar?"), MsgBoxStyle.Critical Or MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
            Try
                tblF4807DcTableAdapter.Connection = Connection
                tblF4807DcTableAdapter.Delete(theF4807DID)
                ' Reached only when Delete did not throw; after an exception FormDeleted stays
                ' False, so the CloseForm call below can still prompt about unsaved changes.
                FormDeleted = True
                RaiseEvent OnDeleted()
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try

            ' The result is ignored here, so a cancelled prompt leaves the panel open after the
            ' delete.
            CloseForm()
        End If
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            ' OnSaveData is raised only when the payee number or name changed since load; for
            ' example, renaming "ANA" to "ANA R" raises it once, and the originals are updated so
            ' a second save without further changes does not.
            If SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                RaiseEvent OnSaveData()
                OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                OriginalName = NameTextBox.Text
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                RaiseEvent OnSaveData()
                OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                OriginalName = NameTextBox.Text
            End If

            ' Printing follows a successful save: a new dataset is filled with the report row for
            ' theF4807DID and the basic information for EntityID on the same connection, then
            ' handed to Printpdf.Print.
            Dim thePrintpdf As New Printpdf
            Dim thedsClientData As New dsClientData
            Dim thetblRptF4807DTableAdapter As New dsClientDataTableAdapters.tblRptF4807DTableAdapter
            Dim thetblBasicInfoTableAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter

            thetblBasicInfoTableAdapter.Connection = Connection
            thetblRptF4807DTableAdapter.Connection = Connection

            thetblRptF4807DTableAdapter.FillByIDCorr(thedsClientData.tblRptF4807D, theF4807DID)
            thetblBasicInfoTableAdapter.Fill(thedsClientData.tblBasicInfo, EntityID)

            thePrintpdf.Print(thedsClientData, True)
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' Removes every control from the return's container, unloading this panel without calling
        ' SaveData.
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    Private Sub F4807CAmendedCheckBox_CheckedChanged(sender As Object, e As System.EventArgs) Handles F4807CAmendedCheckBox.CheckedChanged
        ' Any change sets Checked back to True, so once checked the box cannot be cleared from the
        ' screen; setting it to an unchanged value raises no further event.
        F4807CAmendedCheckBox.Checked = True
    End Sub

    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The pressed key is mapped by Utilities.KeyEvent and sent again as keystrokes.
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Lets the host point this panel at another record without building a new one; clearing
    ''' FormDeleted makes CloseForm prompt again.
    ''' </summary>
    Public Sub ReloadData(ByVal F4807DID As Integer)
        theF4807DID = F4807DID
        FormDeleted = False
        LoadData()
    End Sub

    Private Sub ClearErrors()

    End Sub

    Private Sub LoadData()
        Try
            ' The adapter gets the return's connection on every load, since the entity-selection
            ' handler can call this at any time.
            tblF4807DcTableAdapter.Connection = Connection
            ClearErrors()
            Me.tblF4807DcTableAdapter.Fill(Me.DsClientData.tblF4807Dc, theF4807DID)

            ' The row reached through the binding source becomes the baseline for change events;
            ' if the fill returns no row, the cast fails and MyErrorHandler receives the
            ' exception, leaving the originals as they were.
            Dim theRow As dsClientData.tblF4807DcRow = CType(tblF4807DcBindingSource.Current, DataRowView).Row
            OriginalSocialSecurity = theRow.SocialSecurityNo
            OriginalName = theRow.Name
            ' Type 1 uses the 3-2-4 pattern and every other type the 2-7 pattern; both hold nine
            ' digits, which is what ValidateData checks.
            If theRow.TypeOfBusiness = 1 Then
                SocialSecurityNoMaskedTextBox.Mask = "000-00-0000"
            Else
                SocialSecurityNoMaskedTextBox.Mask = "00-0000000"
            End If

        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
    End Sub

    Private Function SaveData() As Boolean
        If ValidateData() Then
            If MyHostType = ReturnType.IEL Then
                F4807CAmendedCheckBox.Checked = True
                AmendedDateTextBox.Text = Date.Now.ToShortDateString
                ' The box is hidden, so its binding never writes the date: the row takes it here.
                CType(tblF4807DcBindingSource.Current, DataRowView)("AmendedDate") = AmendedDateTextBox.Text
            End If
            ' Commits pending edits from the bound controls into the row, so that Update sees
            ' them; exceptions from Update are not caught in this method.
            tblF4807DcBindingSource.EndEdit()
            tblF4807DcTableAdapter.Update(Me.DsClientData.tblF4807Dc)
            Return True
        Else
            'This Return fails for a form to pass the Comp EDits
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Verifique los signos de Exclamación"), , My.Settings.MsgBoxTitle)
            Return False
        End If

    End Function

    Private Function ValidateData() As Boolean
        ' Each field gets at most one message, and SetError is called even with an empty string,
        ' so every field's earlier message is replaced on each run.
        Dim ErrorVar As Integer = 0
        Dim ErrorMessage As String = ""

        If String.IsNullOrEmpty(SocialSecurityNoMaskedTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe incluir el seguro social de quien recibe el pago.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Replace("-", "").Length <> 9 Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El número de seguro social está incompleto.")
        End If
        CEGerror.SetError(SocialSecurityNoMaskedTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Payee's Name Missing.", "Debe incluir el nombre de quien recibe el pago.")
        ElseIf NameTextBox.Text.Length < 3 Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 3 characters for the Payee Name.", "Incluya el menos 3 caracteres para el nombre.")
            ErrorVar += 1
        End If
        CEGerror.SetError(NameTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf (PayeeAddress1TextBox.Text.Length < 4) Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the address.", "Debe incluir al menos 4 caracteres en la dirección.")
            ErrorVar += 1
        End If
        CEGerror.SetError(PayeeAddress1TextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Not ValidCity(PayeeCityTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(PayeeZipMaskedTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipMaskedTextBox.Text).Length < 5 Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf Not ValidZipCode(PayeeZipMaskedTextBox.Text) Then
            ErrorVar += 1
            ErrorMessage = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipMaskedTextBox, ErrorMessage)

        ErrorMessage = ""
        ' The customer number is optional: blank passes, while "AB1" fails because it is non-blank
        ' and shorter than four; the message is placed on Label19.
        If CustomerNoTextBox.Text.Trim.Length > 0 And CustomerNoTextBox.Text.Length < 4 Then
            ErrorMessage = GetTextLanguage("If you include the Customer Number, it must be at least 4 characters.", "Si incluye el Número de Cliente, debe ser de al menos 4 caracteres.")
            ErrorVar += 1
        End If
        CEGerror.SetError(Label19, ErrorMessage)

        ErrorMessage = ""

        ' Any single failing field makes SaveData refuse to write.
        If ErrorVar > 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Every user message passes through here, so ENGLanguage alone picks the English or Spanish
    ''' text.
    ''' </summary>
    Private Function GetTextLanguage(parEnglishText As String, parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If

    End Function

    ''' <summary>
    ''' Rejects a nine-digit number that Utilities reports as repetitive or consecutive; both checks
    ''' are always evaluated because Or does not short-circuit.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' The length is checked after trimming but every character of the untrimmed text is tested;
    ''' "PR" returns True and "P1" returns False.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim().Length = 2 Then
            For Each i As Char In State
                If IsNumeric(i) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function

    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        ' Mid$ is 1-based, so i runs from 1 to Length; any non-digit character, such as a dash,
        ' returns False at once.
        For i As Integer = 1 To Zip.Length
            If Not IsNumeric(Mid$(Zip, i, 1)) Then
                Return False
            End If
        Next i
        ' A fixed list of five- and nine-digit values is rejected even though they are all digits;
        ' for example "12345" returns False.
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

        ' After the digit and list checks, only lengths 5 and 9 pass; a seven-digit "0090112"
        ' returns False.
        If Zip.Trim.Length = 5 Or Zip.Trim.Length = 9 Then

        Else
            Return False

        End If
        Return True
    End Function

    Public Function CloseForm() As Boolean
        ' A deleted record has no row to check, so closing is allowed at once.
        If FormDeleted Then Return True
        Dim theRowView As DataRowView = tblF4807DcBindingSource.Current
        Dim Answer As MsgBoxResult

        ' The prompt appears only when Utilities.DataRowChanged reports a change and the row view
        ' is new or being edited; its text is English whatever ENGLanguage holds.
        If Utilities.DataRowChanged(theRowView.Row) AndAlso (theRowView.IsNew Or theRowView.IsEdit) Then
            Answer = MsgBox("Do you wish to save changes made?", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, My.Settings.MsgBoxTitle)
            Select Case Answer
                ' Cancel keeps the panel open, Yes saves and keeps it open if validation fails,
                ' and No discards pending binding edits before allowing the close.
                Case MsgBoxResult.Cancel
                    Return False
                Case MsgBoxResult.Yes
                    If SaveData() = False Then
                        Return False
                    Else
                        ' Mirrors the save button, so a name or number change saved from the
                        ' prompt still raises OnSaveData once.
                        If SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity Or NameTextBox.Text <> OriginalName Then
                            RaiseEvent OnSaveData()
                            OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                            OriginalName = NameTextBox.Text
                        End If
                    End If
                Case MsgBoxResult.No
                    tblF4807DcBindingSource.CancelEdit()
            End Select
        End If

        Return True
    End Function

    Private Sub Paid12NumericTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        ComputeForm()
    End Sub

    Private Sub ComputeForm()
        tblF4807DcBindingSource.EndEdit()
        Dim theRow As dsClientData.tblF4807DcRow = CType(tblF4807DcBindingSource.Current, DataRowView).Row
    End Sub

    ''' <summary>
    ''' Needs at least four characters after trimming and no digit anywhere; "Ponce" passes and "San
    ''' 1" fails.
    ''' </summary>
    Private Function ValidCity(City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        End If
        For Each i As Char In City
            If IsNumeric(i) Then
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub TypeOfBusinessComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TypeOfBusinessComboBox.SelectedIndexChanged
        ' Applies the same mask rule as LoadData when the user picks another business type, so
        ' value 1 gets the 3-2-4 pattern.
        If TypeOfBusinessComboBox.SelectedValue = 1 Then
            SocialSecurityNoMaskedTextBox.Mask = "000-00-0000"
        Else
            SocialSecurityNoMaskedTextBox.Mask = "00-0000000"
        End If
    End Sub
End Class
