' Edits one tblF4806XC record through bound controls: payee identity and address, a bank account
' number, and ten pairs of paid and withheld amounts. The constructor takes the connection and
' entity from the tax return according to the host type, then LoadData fills the table for
' theF4806XID and sets the identification mask. Save, Print and the save-on-close prompt all go
' through SaveData, which writes only after ValidateData has marked every checked control with
' CEGerror. The constructor fixes the message language once, and GetTextLanguage reads it. The
' host hears about saves that change the name or number, and about deletes, through two events.
Imports GarmeVel.modValidations
Imports GarmeVel.modUtilities
Public Class frmF4806Bc_v11

#Region "Class Variables"
    ''' <summary>
    ''' Kept as Object because three unrelated return types are accepted; also used by
    ''' TaxReturnContainer to find and dispose this control.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Shared connection handed to every table adapter before it fills, updates or deletes.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Entity key used only to fill tblBasicInfo when printing.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Starts True and changes only for the IEL host in the constructor, so the other hosts always
    ''' use English.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Key of the tblF4806XC row being edited; set by the constructor and by ReloadData, and read
    ''' by LoadData, printing and delete.
    ''' </summary>
    Public theF4806XID As Integer
    Private thePayeeID As Integer
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Form type code passed to Printpdf.Print; Protected so a derived form can print a different
    ''' type.
    ''' </summary>
    Protected ThisFormF4806XType As String = "3"
    Private FormDeleted As Boolean = False

    ''' <summary>
    ''' Raised only after a successful save in which the payee number or name differs from the
    ''' values held in OriginalSocialSecurity and OriginalName.
    ''' </summary>
    Public Event OnSaveData()
    ''' <summary>
    ''' Raised after the row is deleted and before the control is disposed.
    ''' </summary>
    Public Event OnDeleted()

    'Payee variables
    Dim OriginalSocialSecurity As String
    Dim OriginalName As String
#End Region

    ''' <summary>
    ''' Connection and entity must be set before LoadData runs, because LoadData gives the
    ''' connection to the adapter.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        theF4806XID = F4806XID

        Me.TaxReturn = theTaxReturn

        'Every Form in the UserControl Automatically assigns the following values.
        If MyHostType = ReturnType.ANNUAL Then
            Dim aTaxReturn As AnnualTaxReturn = theTaxReturn
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            ' Annual and parent hosts reload this form whenever a different entity is selected;
            ' the IEL host subscribes to no such event.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim aTaxReturn As InformativeTaxReturn = theTaxReturn
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim aTaxReturn As IELTaxReturn = theTaxReturn
            Me.Connection = aTaxReturn.FileConnection
            Me.EntityID = aTaxReturn.EntityID
            ' An English UI culture, "en" or a regional one such as "en-US", keeps English; any
            ' other language switches every message to Spanish. The other hosts always keep English.
            Me.ENGLanguage = IIf(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Loads the data before styling, so a load error goes to ErrorHandler and the styling
        ' below still runs.
        LoadData()

        'Color Control
        If Not MyHostType = ReturnType.IEL Then

            'Applies Grid settings to Form.
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor
            'Header Color:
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
            ' The IEL host hides the third panel, the business-type selector and the amended
            ' checkbox, and changes only the heading font, not the heading colors.
            Me.CustomPanel3.Visible = False
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            If ENGLanguage = False Then
                CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION"

            End If
            Label11.Visible = False
            TypeOfBusinessComboBox.Visible = False
            Label21.Visible = False
            F4806XAmendedCheckBox.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the form; cancelling keeps the user here until the save prompt in
    ''' CloseForm is answered with something other than Cancel or a failed save.
    ''' </summary>
    Private Sub frmF4806Bc_v11_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

        If CloseForm() = False Then
            e.Cancel = True
        End If
    End Sub

#Region "VALRENO functions pu and pr"

    ''' <summary>
    ''' Lets the host point this form at another record without creating a new one.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        Me.theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Repopulates the form from the database; any exception, including one caused by no current
    ''' row after the fill, goes to ErrorHandler.
    ''' </summary>
    Private Sub LoadData()
        Try
            Me.TblF4806XCTableAdapter.Connection = Connection
            ' Clears old error icons so marks from an earlier record do not stay on the newly
            ' loaded one.
            ClearErrors()
            ' Reloads the business-type lookup from an embedded XML resource on each call; the
            ' combo box lists these rows.
            Me.DsClientData.tblTypeOfBusiness.ReadXml(New Xml.XmlTextReader(New System.IO.StringReader(My.Resources.tblTypeOfBusiness)))
            Me.TblF4806XCTableAdapter.Fill(DsClientData.tblF4806XC, theF4806XID)
            ' Takes the binding source's current row, the record just filled for theF4806XID.
            Dim theselectedrow As dsClientData.tblF4806XCRow = CType(TblF4806XCBindingSource.Current, DataRowView).Row
            ' Business type 1 gets the 3-2-4 social security layout and any other type gets the
            ' 2-7 layout; both hold nine digits, which ValidateData requires.
            If theselectedrow.TypeOfBusiness = 1 Then
                Me.SocialSecurityNoTextBox.Mask = "000-00-0000"
            Else
                Me.SocialSecurityNoTextBox.Mask = "00-0000000"
            End If
            SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
            SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row

        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes to the database only when ValidateData passes; returns whether it saved so callers
    ''' can go on to print, notify or close.
    ''' </summary>
    Private Function SaveData() As Boolean

        If ValidateData() Then
            ' EndEdit commits the pending control edits into the row first, otherwise Update would
            ' not see them.
            TblF4806XCBindingSource.EndEdit()
            Me.TblF4806XCTableAdapter.Update(Me.DsClientData.tblF4806XC)
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Por favor revise todos los puntos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Checks each field, counts failures in TotalNotValid, and sets or clears each control's error
    ''' icon; returns True only when the count is zero.
    ''' </summary>
    Protected Overridable Function ValidateData() As Boolean

        Dim TotalNotValid As Integer = 0
        Dim theErrMsg As String = ""

        'Validate SocialSecurity not Empty
        'Validate SSN Does not equal collection That cant be used.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length <> 9 Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El seguro social está incompleto.")
        ElseIf SocialSecurityNoTextBox.Text.Length = 9 Then
            If Not ValidSSN(SocialSecurityNoTextBox.Text) Then
                TotalNotValid += 1
                theErrMsg = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido..")
            End If
        End If
        ' An empty message clears the icon, so each field's icon shows only its own current state.
        CEGerror.SetError(Me.SocialSecurityNoTextBox, theErrMsg)
        theErrMsg = ""

        'Validate Empty name or MI
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 2 Then
            theErrMsg = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
            TotalNotValid += 1
        End If

        CEGerror.SetError(Me.NameTextBox, theErrMsg)
        theErrMsg = ""

        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 4 Then
            theErrMsg = GetTextLanguage("Please include a minimum of 4 characters for the Address.", "Favor de incluir como mínimo 4 letras en la dirección.")
            TotalNotValid += 1
        End If
        CEGerror.SetError(PayeeAddress1TextBox, theErrMsg)
        theErrMsg = ""

        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Not ValidCity(PayeeCityTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(PayeeCityTextBox, theErrMsg)
        theErrMsg = ""

        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, theErrMsg)
        theErrMsg = ""

        If String.IsNullOrEmpty(PayeeZipTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf Not ValidZipCode(PayeeZipTextBox.Text) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(PayeeZipTextBox, theErrMsg)
        theErrMsg = ""

        ' Boxes 05 and 06 are read from their text here, while the withholding checks below read
        ' .Value.
        Dim MoneyPaid05 As Decimal = CDec(F4806Paid05NumericTextBox.Text)
        Dim MoneyPaid06 As Decimal = CDec(F4806Paid06NumericTextBox.Text)
        'Account Bank
        If BankAnswerCheckBox.Checked = False Then
            If (BankAcctNumberTextBox.Text.Trim.Length = 0 And MoneyPaid05 > 0) Or (BankAcctNumberTextBox.Text.Trim.Length = 0 And MoneyPaid06 > 0) Then
                If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Bank Account number for Interest or Dividends?", "Esta seguro que NO desea añadir el Numero de Cuenta Bancaria para Intereses o Dividendos?"), MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                    BankAnswerCheckBox.Checked = True
                    BankAnswerCheckBox.DataBindings("Checked").WriteValue()
                End If
            End If
        End If

        If BankAnswerCheckBox.Checked = False Then
            ' If the user did not confirm, a trimmed account number shorter than four characters
            ' fails whenever box 05 or 06 is above zero; e.g. "123" with 500 in box 05 fails.
            If (BankAcctNumberTextBox.Text.Trim.Length < 4 And MoneyPaid05 > 0) Or (BankAcctNumberTextBox.Text.Trim.Length < 4 And MoneyPaid06 > 0) Then
                theErrMsg = GetTextLanguage("Please include a valid Account Number.", "Debe incluir un número de cuenta bancaria válido.")
                TotalNotValid += 1
            End If
            ' theErrMsg is not reset here, so the reverse rule below can still report on the same
            ' control.
            CEGerror.SetError(BankAcctNumberTextBox, theErrMsg)

        End If

        ' This is the reverse rule: an account number is refused when both boxes 05 and 06, which
        ' the message calls interest or dividends, are zero. The account box shows the message of
        ' whichever of the two rules failed.
        If BankAcctNumberTextBox.Text.Trim.Length <> 0 And (MoneyPaid06 + MoneyPaid05) = 0 Then
            theErrMsg = GetTextLanguage("If you don't have amounts in Interest or Dividends you can't include the Bank Account Number.", "Si no tiene cantidad pagada en Intereses o Dividendos, no puede incluir Numero de Cuenta Bancaria.")
            TotalNotValid += 1
        End If
        CEGerror.SetError(BankAcctNumberTextBox, theErrMsg)
        theErrMsg = ""

        ' One shared message for boxes 03 to 10 when WithheldMissing fails; the percentage check
        ' runs only when that check passes.
        Dim WithholdMsg As String = GetTextLanguage("Every amount paid must have a withheld amount. The amount withheld can not be greater than the amount paid.", "Para cada cantidad pagada, debe existir una cantidad retenida no mayor a la pagada.")

        ' Boxes 01 and 02 have only a ceiling: the withheld amount may not exceed the amount paid,
        ' and zero withheld is accepted.
        If Me.F4806With01NumericTextBox.Value > Me.F4806Paid01NumericTextBox.Value Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount wihheld can not be greater than the amount paid.", "La cantidad retenida no debe ser mayor a la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With01NumericTextBox, theErrMsg)
        theErrMsg = ""

        If Me.F4806With02NumericTextBox.Value > Me.F4806Paid02NumericTextBox.Value Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount wihheld can not be greater than the amount paid.", "La cantidad retenida no debe ser mayor a la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With02NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercent(F4806Paid03NumericTextBox.Value, F4806With03NumericTextBox.Value, 0.07) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be at least 7% the amount paid.", "La cantidad retenida debe ser al menos el 7% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With03NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercentRange(F4806Paid04NumericTextBox.Value, F4806With04NumericTextBox.Value, 0.07, 0.1) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be 7% or 10% the amount paid.", "La cantidad retenida debe ser el 7% ó 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With04NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercent(F4806Paid05NumericTextBox.Value, F4806With05NumericTextBox.Value, 0.2) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be at least 20% the amount paid.", "La cantidad retenida debe ser al menos el 20% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With05NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercent(F4806Paid06NumericTextBox.Value, F4806With06NumericTextBox.Value, 0.1) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With06NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercentRange(F4806Paid07NumericTextBox.Value, F4806With07NumericTextBox.Value, 0.1, 0.17) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be 10% or 17% the amount paid.", "La cantidad retenida debe ser el 10% ó 17% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With07NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercentFromTo(F4806Paid08NumericTextBox.Value, F4806With08NumericTextBox.Value, 0.02, 0.1) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be from 2% to 10% the amount paid.", "La cantidad retenida debe ser del 2% al 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With08NumericTextBox, theErrMsg)
        theErrMsg = ""

        If WithheldMissing(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        ElseIf Withheld_WithPercent(F4806Paid09NumericTextBox.Value, F4806With09NumericTextBox.Value, 0.1) Then
            TotalNotValid += 1
            theErrMsg = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(F4806With09NumericTextBox, theErrMsg)
        theErrMsg = ""

        ' Box 10 has only the missing-withholding check, with no rate.
        If WithheldMissing(F4806Paid10NumericTextBox.Value, F4806With10NumericTextBox.Value) Then
            TotalNotValid += 1
            theErrMsg = WithholdMsg
        End If
        CEGerror.SetError(F4806With10NumericTextBox, theErrMsg)
        theErrMsg = ""

        If TotalNotValid > 0 Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The number is rejected when either helper flags it as repetitive or consecutive over nine
    ''' digits; length is checked by the caller.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        'validate repetitive numbers
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rejects any non-digit character, then a fixed set of same-digit and sequence patterns, then
    ''' any trimmed length other than five or nine.
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        Dim i As Integer
        'only numbers on zip
        Dim ZipLenght As Integer = Zip.Length
        ' Mid is 1-based, so the loop runs from 1 to the length and tests each character on its
        ' own.
        For i = 1 To ZipLenght
            If Not IsNumeric(Mid(Zip, i, 1)) Then
                Return False
            End If
        Next
        'do not allow repetitive on zip
        Select Case Zip
            ' Five-digit patterns such as "00000" fail even though they are all digits and the
            ' right length.
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345"
                Return False
            ' The same rule for nine-digit ZIP+4 values, plus two sequence patterns.
            Case "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False
        End Select
        ' A length such as seven passes the digit and pattern checks and is refused only here.
        If Zip.Trim.Length <> 5 And Zip.Trim.Length <> 9 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Needs exactly two characters after trimming and no digit anywhere; e.g. "PR" passes and "P1"
    ''' fails.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        'State must be 2 characters length
        If State.Trim.Length = 2 Then
            Dim theChar As Char
            For Each theChar In State
                If IsNumeric(theChar) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Needs at least four characters after trimming and no digit characters.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        'City must be at least 4 characters length
        If City.Trim.Length < 4 Then
            Return False
        End If
        'Do not accept numbers in the string
        Dim theChar As Char
        For Each theChar In City
            If IsNumeric(theChar) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Returns False when the user cancels or the save fails, so callers keep the form open;
    ''' unchanged rows and every other answer return True.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim theRowV As DataRowView = TblF4806XCBindingSource.Current
        Dim theCurrentRow As DataRow = theRowV.Row
        Dim Result As MsgBoxResult

        ' The prompt appears only when the helper reports the row as changed and the row view is
        ' new or still being edited.
        If Utilities.DataRowChanged(theCurrentRow) = True Then
            If theRowV.IsNew = True Or theRowV.IsEdit = True Then
                Result = MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Desea guardar los cambios realizados?"), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                'Ask if user want to Save
                If Result = MsgBoxResult.Cancel Then
                    Return False
                ElseIf Result = MsgBoxResult.Yes Then
                    If SaveData() = False Then
                        Return False
                    Else
                        ' Notifies the host only when the saved identifier differs, matching
                        ' btnSave and btnPrint.
                        If (Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity) Or (Not NameTextBox.Text = OriginalName) Then  'Is the Form Identifyer Changed?
                            RaiseEvent OnSaveData()
                        End If
                    End If
                ElseIf Result = MsgBoxResult.No Then
                    ' No discards the pending edits, so the row goes back to its last committed
                    ' values.
                    TblF4806XCBindingSource.CancelEdit()
                End If
            End If
        End If

        Return True
    End Function

#End Region

    ''' <summary>
    ''' Removes the error icons set by ValidateData.
    ''' </summary>
    Private Sub ClearErrors()

        Me.CEGerror.SetError(Me.SocialSecurityNoTextBox, "")
        Me.CEGerror.SetError(Me.NameTextBox, "")
        Me.CEGerror.SetError(Me.PayeeAddress1TextBox, "")
        Me.CEGerror.SetError(Me.PayeeCityTextBox, "")
        Me.CEGerror.SetError(Me.PayeeStateTextBox, "")
        Me.CEGerror.SetError(Me.PayeeZipTextBox, "")
        Me.CEGerror.SetError(Me.BankAcctNumberTextBox, "")
        Me.CEGerror.SetError(Me.F4806With01NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With02NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With03NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With04NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With05NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With06NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With07NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With08NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With09NumericTextBox, "")
    End Sub

#Region "Language"

    ''' <summary>
    ''' Chooses one of the two texts from ENGLanguage; every message box and error text goes through
    ''' here.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

#End Region

#Region "EH"

    ''' <summary>
    ''' Keeps the amended checkbox checked: unchecking sets it straight back, and setting an already
    ''' checked box does not fire the event again.
    ''' </summary>
    Private Sub F4806XAmendedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4806XAmendedCheckBox.CheckedChanged
        F4806XAmendedCheckBox.Checked = True
    End Sub

    ''' <summary>
    ''' Saves and confirms; the host is notified only when the number or name differs from the
    ''' stored originals.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If (Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity) Or (Not NameTextBox.Text = OriginalName) Then 'Is the Form Identifier (namechanged)?
                RaiseEvent OnSaveData()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() = False Then
            Exit Sub
        Else
            ' Turning off validation stops the Validating handler from prompting again while the
            ' control is disposed.
            CausesValidation = False
            ' The form is removed by disposing the control with this name from the tax return's
            ' container.
            TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Printing requires a successful save first, so the report reads the values the database now
    ''' holds.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If (Not SocialSecurityNoTextBox.Text = OriginalSocialSecurity) Or (Not NameTextBox.Text = OriginalName) Then 'Is the Form Identifier (namechanged)?
                RaiseEvent OnSaveData()
            End If
            Dim myprint As New Printpdf
            ' Uses a fresh dataset, so the report tables are kept apart from the bound table being
            ' edited.
            Dim theDs As New dsClientData
            'Fill tblBasicInfo
            Dim TblBasicInfoTableAdapter As GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
            Dim theF4806X_rptTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            'Fill Table adapters
            theF4806X_rptTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            TblBasicInfoTableAdapter = New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            TblBasicInfoTableAdapter.Connection = Me.Connection
            theF4806X_rptTableAdapter.Connection = Me.Connection
            theF4806X_rptTableAdapter.FillCorrByFormID(theDs.tblF4806X_rpt, theF4806XID)
            If Not MyHostType = ReturnType.IEL Then
                ' Needs at least one report row for this form ID; for non-IEL hosts the first row
                ' is marked EFiled before printing.
                theDs.tblF4806X_rpt(0).EFiled = True
            End If
            TblBasicInfoTableAdapter.Fill(theDs.tblBasicInfo, EntityID)
            ' Hands the report row and entity basic info to Printpdf together with the form type
            ' code.
            myprint.Print(theDs, ThisFormF4806XType)
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click

        ' Two confirmations are needed before the delete runs.
        If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro de que desea borrar esta forma?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borre esta forma se borrara toda la información. ¿Desea continuar?"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                Try
                    Me.TblF4806XCTableAdapter.Connection = Connection
                    ' Deletes by theF4806XID through the shared connection; on an exception
                    ' FormDeleted stays False, OnDeleted is not raised, and ErrorHandler gets the
                    ' exception.
                    Me.TblF4806XCTableAdapter.Delete(Me.theF4806XID)
                    FormDeleted = True
                    RaiseEvent OnDeleted()
                Catch ex As Exception
                    ErrorHandler(ex)
                End Try

                ' Outside the Try, so the control is disposed even when the delete failed.
                TaxReturnContainer(TaxReturn).Controls.Item(Me.Name).Dispose()
            End If
        End If

    End Sub

#End Region

#Region "KeyDown events"
    ''' <summary>
    ''' Each key press is translated by Utilities.KeyEvent and sent back to the form as keystrokes.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub
#End Region

    ''' <summary>
    ''' Uses the same mask rule as LoadData when the business type changes, so type 1 gets the 3-2-4
    ''' layout.
    ''' </summary>
    Private Sub TypeOfBusinessComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeOfBusinessComboBox.SelectedIndexChanged
        If TypeOfBusinessComboBox.SelectedValue = 1 Then
            Me.SocialSecurityNoTextBox.Mask = "000-00-0000"
        Else
            Me.SocialSecurityNoTextBox.Mask = "00-0000000"
        End If
        SocialSecurityNoTextBox.TextMaskFormat = MaskFormat.ExcludePromptAndLiterals ' a new mask resets it under Mono
        SocialSecurityNoTextBox.DataBindings("Text").ReadValue() ' and clears the text: the number is read again from the row
    End Sub

    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmendedDate.Click
        ' The calendar is created for the year after CurrentTaxYear; the chosen date, or whatever
        ' OpenCalendar returns, replaces the box text.
        Dim mycal As New VALRENO.Utilities.Calendar((CurrentTaxYear + 1))
        Me.AmendedDateTextBox.Text = mycal.OpenCalendar(AmendedDateTextBox.Text, Nothing)
    End Sub

End Class
