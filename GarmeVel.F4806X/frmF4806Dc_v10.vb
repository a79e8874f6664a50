' Edits, validates, saves, prints and deletes one tblF4806XC row, the one whose key is held in
' theF4806XID. The constructor takes the connection and entity from the tax return object
' according to MyHostType, then LoadData fills the row into DsClientData, and the controls edit it
' through TblF4806XCBindingSource. Saving, printing and closing with "Yes" all go through
' SaveData, which writes only after ValidateData passes and marks each failing field through
' CEGerror. Messages come in English or Spanish through GetTextLanguage, and the host hears about
' results through OnSaveData and OnDeleted.
Imports VALRENO.Utilities
Imports System.Xml
Imports System.Resources
Imports System.Globalization
Imports System.Data.OleDb
Public Class frmF4806Dc_v10
    ''' <summary>
    ''' Kept so the close and delete paths can find this form's container through
    ''' TaxReturnContainer.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As System.Data.OleDb.OleDbConnection
    Dim EntityID As Integer
    Dim ENGLanguage As Boolean = True
    Dim Utilities As New Functions
    ''' <summary>
    ''' Key of the tblF4806XC row being edited; LoadData, printing and deleting all use it, and
    ''' ReloadData replaces it.
    ''' </summary>
    Public theF4806XID As Integer
    Dim thePayeeID As Integer
    Dim Efiled As Boolean = False
    Dim Created As Boolean = True
    ''' <summary>
    ''' Passed to the printer as the form type when printing.
    ''' </summary>
    Dim ThisFormF4806XType As String = "X"
    Dim FormDeleted As Boolean = False

    ''' <summary>
    ''' OnSaveData is raised only after a successful save in which the number or name text differs
    ''' from the Original values. OnDeleted is raised only after the adapter delete returns without
    ''' an exception.
    ''' </summary>
    Public Event OnSaveData()
    Public Event OnDeleted()

    ''' <summary>
    ''' Baselines compared with the current number and name text to decide whether OnSaveData is
    ''' raised.
    ''' </summary>
    Dim OriginalSocialSecurity As String
    Dim OriginalName As String

    ''' <summary>
    ''' Connection and EntityID must be set before LoadData runs, because LoadData hands Connection
    ''' to the table adapter.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.theF4806XID = F4806XID
        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn


        ' Each branch converts the Object to the tax return type for that host, so the object
        ' passed in must match MyHostType or the assignment throws.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TempTaxReturn As AnnualTaxReturn = theTaxReturn
            Connection = TempTaxReturn.FileConnection
            EntityID = TempTaxReturn.EntityID
            ' For annual and parent hosts, a change of selected entity reloads this form's row
            ' through LoadData.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TempTaxReturn As InformativeTaxReturn = theTaxReturn
            Connection = TempTaxReturn.FileConnection
            EntityID = TempTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData

        Else
            ' Only this branch reads the UI culture. The annual and parent branches keep
            ' ENGLanguage at True, so their messages are always English.
            Dim TempTaxReturn As IELTaxReturn = theTaxReturn
            Connection = TempTaxReturn.FileConnection
            EntityID = TempTaxReturn.EntityID
            ' Any culture of the English language counts as English, "en-US" included.
            ENGLanguage = IIf(CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        End If

        ' Runs once for every host type, after the branch above has set the connection.
        LoadData()
        ' Non-IEL hosts get the configured colours and fonts on both panel headings. The IEL host
        ' keeps its own heading colours and hides the business-type, amended and label controls
        ' instead.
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
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            CustomPanel3.Visible = False


            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            ' When the IEL culture is not English, the panel headings switch to Spanish.
            If Not ENGLanguage Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
            End If
            Label20.Visible = False

            TypeOfBusinessComboBox.Visible = False

            Label21.Visible = False

            F4806XAmendedCheckBox.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Cancelling validation keeps the form active when the user picks Cancel at the save prompt or
    ''' when the save fails validation.
    ''' </summary>
    Private Sub frmF4806Dc_v10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not CloseForm() Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Lets the host point this form at another row and refill it without creating a new form.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Any exception, including one from a fill that returns no row, goes to ErrorHandler instead
    ''' of escaping to the event that called LoadData.
    ''' </summary>
    Private Sub LoadData()

        Try
            TblF4806XCTableAdapter.Connection = Connection
            ' Clearing first removes error icons left by a previous record before the new one is
            ' shown.
            ClearErrors()
            ' The business-type lookup list is read from an XML resource, not from the database.
            Me.DsClientData.tblTypeOfBusiness.ReadXml(New XmlTextReader(New System.IO.StringReader(My.Resources.tblTypeOfBusiness)))
            TblF4806XCTableAdapter.Fill(Me.DsClientData.tblF4806XC, theF4806XID)


            ' If the fill returned no row, Current is Nothing and this cast chain throws. The
            ' Catch then handles it and the mask stays as it was.
            Dim drv As dsClientData.tblF4806XCRow = CType(CType(Me.TblF4806XCBindingSource.Current, DataRowView).Row, dsClientData.tblF4806XCRow)

            ' TypeOfBusiness 1 uses the 3-2-4 grouping and any other value uses 2-7. Both masks
            ' hold exactly 9 digits, which is the length ValidateData requires.
            If drv.TypeOfBusiness = 1 Then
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


#Region " Data Validation"

    ''' <summary>
    ''' EndEdit must run before Update: it pushes the bound controls' pending values into the row,
    ''' and without it Update would write the old values.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() Then
            Me.TblF4806XCBindingSource.EndEdit()
            Me.TblF4806XCTableAdapter.Update(Me.DsClientData.tblF4806XC)
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Favor de verificar los signos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Each block below sets strError, shows it on one control with SetError, then clears it. An
    ''' empty message removes that control's icon, and the clearing stops a message from carrying
    ''' over into the next block or into the ByRef helpers, which write only on failure. The return
    ''' value is True only when no block counted an error.
    ''' </summary>
    Private Function ValidateData() As Boolean

        Dim NumberOfErrors As Integer = 0
        Dim PaidTotal As Decimal
        Dim strError As String = ""

        ' Because literals are excluded from Text, "123-45-6789" reads as 9 characters. A
        ' half-filled mask is shorter and gets the incomplete message, and a full 9 characters
        ' still has to pass ValidSSN.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length <> 9 Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El seguro social está incompleto.")
        ElseIf SocialSecurityNoTextBox.Text.Length = 9 Then
            If Not ValidSSN(SocialSecurityNoTextBox.Text) Then
                NumberOfErrors += 1
                strError = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
            End If
        End If
        CEGerror.SetError(SocialSecurityNoTextBox, strError) : strError = ""

        If String.IsNullOrEmpty(NameTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 3 Then
            strError = GetTextLanguage("Please include a minimum of 3 characters for the Payee Name.", "Incluya el menos 3 caracteres para el nombre.")
            NumberOfErrors += 1
        End If

        ' The name error is shown on Label10, not on the text box.
        CEGerror.SetError(Label10, strError) : strError = ""

        PaidTotal = CType(F4806Paid08NumericTextBox.Text, Decimal) + CType(F4806Paid09NumericTextBox.Text, Decimal)
        If BankAcctNumberTextBox.Text.Trim.Length <> 0 And PaidTotal = 0 Then
            strError = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
            NumberOfErrors += 1
        End If

        CEGerror.SetError(BankAcctNumberTextBox, strError) : strError = ""

        ' The address must hold at least 4 characters, and its error appears on Label4.
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            strError = GetTextLanguage("Please include a minimum of 4 characters for the Address.", "Favor de incluir como mínimo 4 letras en la dirección.")
            NumberOfErrors += 1
        End If
        CEGerror.SetError(Label4, strError) : strError = ""

        ' ValidCity both requires 4 or more trimmed characters and rejects any digit, so "Ponce"
        ' passes and "Zone 1" fails.
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Not ValidCity(PayeeCityTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, strError) : strError = ""


        ' ValidState wants exactly two non-digit characters after trimming.
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, strError) : strError = ""

        ' The checks run in order, so an empty zip code gets the missing message and a 3-digit
        ' code gets the minimum message. Only 5 or more characters reach ValidZipCode.
        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf Not ValidZipCode(PayeeZipTextBox.Text) Then
            NumberOfErrors += 1
            strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipTextBox, strError) : strError = ""

        If Not ValidCheckLine8(IsCheckedLine8or9(8), CType(F4806Paid08NumericTextBox.Text, Decimal), strError) Then
            NumberOfErrors += 1
        End If
        CEGerror.SetError(F4806DLine8ACheckBox, strError) : strError = ""

        If Not ValidAmount4806D(CType(F4806Paid09NumericTextBox.Text, Decimal), strError) Then
            NumberOfErrors += 1
        End If
        CEGerror.SetError(F4806Paid09NumericTextBox, strError) : strError = ""


        If Not ValidCheckLine9(IsCheckedLine8or9(9), CType(F4806Paid09NumericTextBox.Text, Decimal), strError) Then
            NumberOfErrors += 1
        End If
        CEGerror.SetError(F4806DLine9BCheckBox, strError) : strError = ""

        If Not ValidAmount4806D(CType(F4806Paid10NumericTextBox.Text, Decimal), strError) Then
            NumberOfErrors += 1
        End If
        CEGerror.SetError(F4806Paid10NumericTextBox, strError) : strError = ""

        If NumberOfErrors > 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Not binds tighter than And, and And tighter than Or, so this reads (no box and amount &gt;
    ''' 0) or (a box and amount = 0). For example, no box with 600 fails and box A with 0 fails,
    ''' while a negative amount with a box passes both tests.
    ''' </summary>
    Private Function ValidCheckLine8(ByVal check As Boolean, ByVal LineAmount As Decimal, ByRef strError As String)
        If Not check And LineAmount > 0 Or check And LineAmount = 0 Then
            strError = GetTextLanguage("If you selected a code you must enter a amount. If you entered a amount you must select at least one code (A, B or C).", "Si selecciona un codigo, debe entrar una cantidad. Si entro cantidad debe seleccionar un código (A, B o C).")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Same rule as ValidCheckLine8; only the message differs, listing codes A to D.
    ''' </summary>
    Private Function ValidCheckLine9(ByVal check As Boolean, ByVal LineAmount As Decimal, ByRef strError As String)
        If Not check And LineAmount > 0 Or check And LineAmount = 0 Then
            strError = GetTextLanguage("If you selected a code you must enter a amount. If you entered a amount you must select at least one code (A, B, C or D).", "Si selecciona un codigo, debe entrar una cantidad. Si entro cantidad debe seleccionar un código (A, B, C o D).")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Chooses the text by ENGLanguage alone, which the constructor sets once.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
    ''' <summary>
    ''' Fails when either helper in Utilities reports the 9-character number as repetitive or
    ''' consecutive.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Every character must be numeric, so "00901-1234" fails on the dash before the length is
    ''' looked at.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        Dim intNdx As Integer
        For intNdx = 1 To Zip.Length
            If Not IsNumeric(Mid(Zip, intNdx, 1)) Then
                Return False
            End If
        Next

        ' Fixed patterns of repeated or running digits are rejected in both 5- and 9-digit forms.
        Select Case Zip
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345"
                Return False
            Case "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999"
                Return False
            Case "000000000", "123456789", "012345678"
                Return False
        End Select
        ' Only 5 or 9 digits are accepted. For example, "00901" passes, while "009011" fails here
        ' after passing the earlier checks.
        If Zip.Trim.Length <> 5 And Zip.Trim.Length <> 9 Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The length test trims, but the digit scan runs over the untrimmed text. "PR" passes, while
    ''' "P1" and "PRI" fail.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length = 2 Then
            Dim x As Char
            For Each x In State
                If IsNumeric(x) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Needs 4 or more characters after trimming, and any digit anywhere makes it fail.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then
            Return False
        Else

            Dim x As Char
            For Each x In City
                If IsNumeric(x) Then
                    Return False
                End If

            Next
        End If
        Return True

    End Function
#End Region

    ''' <summary>
    ''' Returns True when the form may close. If Utilities.DataRowChanged reports no change, it
    ''' returns True without asking. A changed row that is neither new nor in edit also closes with
    ''' no prompt.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim drv As DataRowView = CType(Me.TblF4806XCBindingSource.Current, DataRowView)
        If Not Utilities.DataRowChanged(drv.Row) Then Return True

        If drv.IsNew = True Or drv.IsEdit = True Then
            ' Yes closes only if SaveData succeeds, Cancel keeps the form open, and No discards
            ' the pending edit and falls through to True.
            Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Quiere guardar los cambios?"), MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, My.Settings.MsgBoxTitle)
                Case MsgBoxResult.Yes
                    'save changes and close
                    If SaveData() Then
                        ' The host is told about the save only when the number or name text
                        ' differs from the stored originals.
                        If (Me.SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (Me.NameTextBox.Text <> OriginalName) Then
                            RaiseEvent OnSaveData()
                        End If
                        Return True
                    Else
                        Return False
                    End If

                Case MsgBoxResult.Cancel
                    Return False
                Case MsgBoxResult.No
                    ' CancelEdit restores the row's values from before the current edit, so
                    ' nothing unsaved remains bound.
                    Me.TblF4806XCBindingSource.CancelEdit()

            End Select
        End If
        Return True
    End Function

#Region "Menu Buttons and Formulas"
    Private Sub ClearErrors()
        CEGerror.SetError(Me.SocialSecurityNoTextBox, "")
        CEGerror.SetError(Me.NameTextBox, "")
        CEGerror.SetError(Me.BankAcctNumberTextBox, "")
        CEGerror.SetError(Me.Label4, "")
        CEGerror.SetError(Me.PayeeCityTextBox, "")
        CEGerror.SetError(Me.PayeeStateTextBox, "")
        CEGerror.SetError(Me.PayeeZipTextBox, "")
    End Sub
    ''' <summary>
    ''' Any change to this box sets it back to checked, so once changed it stays checked.
    ''' </summary>
    Private Sub F4806XAmendedCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4806XAmendedCheckBox.CheckedChanged
        F4806XAmendedCheckBox.Checked = True
    End Sub
    ''' <summary>
    ''' Saves without asking for confirmation and then shows a success message; a failed validation
    ''' has already shown its own message inside SaveData.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If (Me.SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (Me.NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The form is removed only after CloseForm has settled any unsaved changes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() Then
            'At this point I can close the form or do something else
            CausesValidation = False
            ' The form is hosted as a control in the tax return's container and is found there by
            ' its Name. Disposing that control removes the form.
            TaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Printing only happens after a successful save, so the report adapter reads the values just
    ''' written rather than unsaved edits.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim BasicInfoAdapter As dsClientDataTableAdapters.tblBasicInfoTableAdapter
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

            If (Me.SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (Me.NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
            End If

            Dim oPrint As New Printpdf
            Dim PrintData As New dsClientData
            Dim tblF4806X_rptAdapter As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            BasicInfoAdapter = New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            BasicInfoAdapter.Connection = Connection
            tblF4806X_rptAdapter.Connection = Connection
            ' Report rows are loaded by FillCorrByFormID for this form's key, on the same
            ' connection as the editor.
            tblF4806X_rptAdapter.FillCorrByFormID(PrintData.tblF4806X_rpt, theF4806XID)
            If MyHostType <> ReturnType.IEL Then
                ' For non-IEL hosts, the first report row is marked e-filed before printing; the
                ' IEL host prints the flag as loaded.
                PrintData.tblF4806X_rpt(0).EFiled = True
            End If
            BasicInfoAdapter.Fill(PrintData.tblBasicInfo, EntityID)
            ' The report data set carries both the form row and the entity's basic information,
            ' and ThisFormF4806XType selects the form layout.
            oPrint.Print(PrintData, ThisFormF4806XType)
        End If
    End Sub
    ''' <summary>
    ''' Two confirmations are required: Yes at the question, then OK at the warning.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro que desea borrar este formulario?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrado, los datos serán eliminados. ¿Desea continuar?"), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then


                Try
                    Me.TblF4806XCTableAdapter.Connection = Connection
                    ' The delete uses only the key, through the same adapter and connection as
                    ' editing.
                    Me.TblF4806XCTableAdapter.Delete(theF4806XID)
                    FormDeleted = True
                    RaiseEvent OnDeleted()
                Catch ex As Exception
                    ErrorHandler(ex)
                End Try

                ' The form is disposed after the delete attempt, in the same way as on cancel.
                TaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()

            End If
        End If
    End Sub
    ''' <summary>
    ''' The pressed key is turned into a SendKeys string by Utilities.KeyEvent and sent to the
    ''' active control.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Keeps the number mask in step with the business type chosen, using the same rule LoadData
    ''' applies to the stored TypeOfBusiness.
    ''' </summary>
    Private Sub TypeOfBusinessComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypeOfBusinessComboBox.SelectedIndexChanged
        If TypeOfBusinessComboBox.SelectedValue = 1 Then
            SocialSecurityNoTextBox.Mask = "000-00-0000"
        Else
            SocialSecurityNoTextBox.Mask = "00-0000000"
        End If
        SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
        SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row
    End Sub
#End Region

#Region ""
    ''' <summary>
    ''' The calendar is built with CurrentTaxYear + 1, and the date text currently in the box is
    ''' passed in as its starting value. Whatever OpenCalendar returns replaces the text.
    ''' </summary>
    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmendedDate.Click
        Dim oMonthCalendar As New VALRENO.Utilities.Calendar(CurrentTaxYear + 1)
        AmendedDateTextBox.Text = oMonthCalendar.OpenCalendar(AmendedDateTextBox.Text, Nothing)
    End Sub
    ''' <summary>
    ''' Zero passes, 499.99 fails, and 500 or more passes; negative amounts are not caught by this
    ''' test.
    ''' </summary>
    Private Function ValidAmount4806D(ByVal Amount As Decimal, ByRef strError As String) As Boolean

        ' Amounts entered must be $500 or greater
        If Amount > 0 And Amount < 500 Then
            strError = GetTextLanguage("If you enter a amount here, it must be $500 or greater", "Si entra un numero aqui, este debe ser mayor o igual a $500")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Applies the same check-versus-amount rule as ValidCheckLine9, with the A to D message.
    ''' </summary>
    Private Function ValidCheckLine8and9(ByVal check As Boolean, ByVal LineAmount As Decimal, ByRef strError As String)
        If Not check And LineAmount > 0 Or check And LineAmount = 0 Then
            strError = GetTextLanguage("If you selected a code you must enter a amount. If you entered a amount you must select at least one code (A, B, C or D).", "Si selecciona un codigo, debe entrar una cantidad. Si entro cantidad debe seleccionar un código (A, B, C o D).")
            Return False
        End If
        Return True
    End Function
    Private Function IsCheckedLine8or9(ByVal LineNo As Int16) As Boolean
        Select Case LineNo
            Case 8
                If F4806DLine8ACheckBox.Checked Then Return True
                If F4806DLine8BCheckBox.Checked Then Return True
                If F4806DLine8CCheckBox.Checked Then Return True
                Return False
            Case 9
                If F4806DLine9ACheckBox.Checked Then Return True
                If F4806DLine9BCheckBox.Checked Then Return True
                If F4806DLine9CCheckBox.Checked Then Return True
                If F4806DLine9DCheckBox.Checked Then Return True
                Return False

            Case Else
                Return False
        End Select
    End Function
#End Region

End Class
