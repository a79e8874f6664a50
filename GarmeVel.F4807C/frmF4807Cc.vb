' Windows form that loads one tblF4807Cc row by its ID through a table adapter on the host tax
' return's connection, lets the user edit payee data, distribution form, plan type, distribution
' code and amounts, and validates, saves, deletes or prints that row. The constructor takes the
' connection and entity from whichever host type MyHostType reports, then calls LoadData, which
' also runs again when that host's entity selection changes. SaveData calls ValidateData and, if
' it passes, pushes control values into the bound row before the adapter update; Save, Print and
' CloseForm all go through SaveData. OriginalSocialSecurity and OriginalName hold the loaded
' values so OnSaveData is raised only when the payee identity changes, and FormDeleted lets
' CloseForm skip its save prompt after a delete.
Imports VALRENO.Forms.NumericTextBox
Public Class frmF4807Cc

    ''' <summary>
    ''' Declared without a type, so it holds the host return as Object; it is cast to the concrete
    ''' return type in the constructor and handed to MyTaxReturnContainer on cancel.
    ''' </summary>
    Private TaxReturn
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private ENGLanguage As Boolean = True

    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' ID of the row being edited; LoadData, Delete and Print all use it, and ReloadData replaces
    ''' it.
    ''' </summary>
    Public theF4807CID As Integer
    ''' <summary>
    ''' Set only after a successful delete, so CloseForm returns True without checking the row for
    ''' unsaved edits.
    ''' </summary>
    Private FormDeleted As Boolean = False

    Public Event OnSaveData()
    Public Event OnDeleted()

    ''' <summary>
    ''' The host return must be the type that matches MyHostType, because the casts below fail for
    ''' any other object. Connection and EntityID are copied once here and are not refreshed
    ''' afterwards.
    ''' </summary>
    Sub New(ByVal theTaxReturn As Object, ByVal F4807CID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        theF4807CID = F4807CID
        TaxReturn = theTaxReturn
        ' Each branch subscribes LoadData to its own host's entity-change event, so the open
        ' record is filled again from the database whenever the user switches entity.
        If MyHostType = ReturnType.ANNUAL Then
            Dim tmpTR As AnnualTaxReturn = theTaxReturn
            Connection = tmpTR.FileConnection
            EntityID = tmpTR.EntityID
            'Need to track Change in Entity
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim tmpTR As InformativeTaxReturn = theTaxReturn
            Connection = tmpTR.FileConnection
            EntityID = tmpTR.EntityID
            'Need to track Change in Entity
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            Dim tmpTR As IELTaxReturn = theTaxReturn
            Connection = tmpTR.FileConnection
            EntityID = tmpTR.EntityID
            'Need to track Change in Entity
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData

            ' The culture's language must be "en" (so "en-US" keeps English), or the screen uses
            ' Spanish. ANNUAL and PARENT hosts never reach this line and stay in English.
            ENGLanguage = IIf(Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        End If

        ' Loading must come after Connection is set, because LoadData hands that connection to the
        ' adapter before filling.
        LoadData()

        ' Only IEL hosts get the reduced layout and the Spanish captions; the other hosts only get
        ' the header colours and fonts in the Else branch.
        If MyHostType = ReturnType.IEL Then
            Me.Font = My.Settings.DefaultFont
            Me.ForeColor = My.Settings.DefaultForeColor
            Me.BackColor = My.Settings.DefaultBackgroundColor

            CustomPanel3.Visible = False

            CollapsablePanel_PayeeInfo.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont

            Label34.Visible = False
            Label33.Visible = False
            Label4.Visible = False
            ' The amended date box is shrunk to zero size rather than hidden, but it stays bound,
            ' and SaveData still writes today's date through it on every save.
            AmendedDateTextBox.Height = 0
            AmendedDateTextBox.Width = 0
            F4807CAmendedCheckBox.Visible = False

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

            ' With the type-of-business combo hidden, the SSN mask for IEL hosts comes only from
            ' the stored TypeOfBusiness value read in LoadData.
            Label10.Visible = False
            TypeOfBusinessComboBox.Visible = False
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
    ''' Cancelling keeps focus on the screen whenever
    ''' CloseForm returns False.
    ''' </summary>
    Private Sub frmF4807Cc_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not CloseForm() Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Chooses between the two strings by ENGLanguage, which is set in the constructor and stays
    ''' True for every host except IEL.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String

        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

    ''' <summary>
    ''' Two confirmations are required. On success the row is deleted by ID and FormDeleted is set
    ''' before OnDeleted is raised, so listeners see the form already marked deleted.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro que desea borrar esta forma?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borrada, la información no podrá ser recuperada. ¿Quiere continuar?"), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then

                Try
                    TblF4807CcTableAdapter.Connection = Connection
                    TblF4807CcTableAdapter.Delete(theF4807CID)
                    FormDeleted = True
                    RaiseEvent OnDeleted()
                Catch ex As Exception
                    MyErrorHandler(ex)
                End Try
                ' Runs even when the delete threw; FormDeleted is then still False, so CloseForm
                ' may still ask about pending edits.
                CloseForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' OnSaveData is raised only when the SSN or name text differs from what was loaded or last
    ''' saved. The originals are then updated, so a second save with no identity change raises
    ''' nothing.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If (SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
                OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                OriginalName = NameTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Printing happens only after a successful save, so the report reads the values just written
    ''' to the database.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            If (SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
                OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                OriginalName = NameTextBox.Text
            End If

            'Print
            Dim tmpPrintpdf As New Printpdf
            ' A separate dataset is filled for the report, so the form's bound dataset is
            ' untouched.
            Dim tmpds As New dsClientData
            Dim tmpR As New dsClientDataTableAdapters.tblRptF4807CTableAdapter
            Dim tmpEntity As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tmpEntity.Connection = Connection
            tmpR.Connection = Connection

            ' The report row is fetched by the same ID as the edited row, and the entity's basic
            ' info by the EntityID captured in the constructor.
            tmpR.FillByIDCorr(tmpds.tblRptF4807C, theF4807CID)
            tmpEntity.Fill(tmpds.tblBasicInfo, EntityID)

            tmpPrintpdf.Print(tmpds, True)

        End If
    End Sub

    ''' <summary>
    ''' Removes every control from the host return's container, which takes this screen off without
    ''' saving or prompting.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        MyTaxReturnContainer(TaxReturn).Controls.Clear()
    End Sub

    ''' <summary>
    ''' Loaded values that btnSave, btnPrint and CloseForm compare against before raising
    ''' OnSaveData.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

    ''' <summary>
    ''' Any change to the checkbox sets it back to True, so it cannot be left unchecked. Setting an
    ''' already checked box to True raises no further event, so there is no loop.
    ''' </summary>
    Private Sub F4807CAmendedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4807CAmendedCheckBox.CheckedChanged
        F4807CAmendedCheckBox.Checked = True
    End Sub

    ''' <summary>
    ''' Each key pressed on the form is passed to Utilities.KeyEvent, and the string it returns is
    ''' sent as keystrokes.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    ''' <summary>
    ''' Lets the same form instance show another row. FormDeleted is reset so CloseForm prompts
    ''' about edits to the new row.
    ''' </summary>
    Public Sub ReloadData(ByVal F4807CID As Integer)
        theF4807CID = F4807CID
        FormDeleted = False
        LoadData()
    End Sub

    Private Sub ClearErrors()
    End Sub

    ''' <summary>
    ''' Any exception goes to MyErrorHandler, so a failed load leaves the form open with whatever
    ''' the dataset held before.
    ''' </summary>
    Private Sub LoadData()
        Try
            ' The adapter connection is set on every load because this method also runs from the
            ' host entity-change event and from ReloadData.
            TblF4807CcTableAdapter.Connection = Connection
            ClearErrors()

            'Load Type of Business into DataSet
            Me.DsClientData.tblTypeOfBusiness.ReadXml(New Xml.XmlTextReader(New IO.StringReader(My.Resources.tblTypeOfBusiness)))

            ' Filling by ID is expected to return one row; the next line reads the binding
            ' source's current item, and that needs a row.
            TblF4807CcTableAdapter.Fill(DsClientData.tblF4807Cc, theF4807CID)

            Dim tmpRow As dsClientData.tblF4807CcRow = (TblF4807CcBindingSource.Current).Row

            ' These captured values are the baseline that decides whether saving raises
            ' OnSaveData.
            OriginalSocialSecurity = tmpRow.SocialSecurityNo
            OriginalName = tmpRow.Name

            ' TypeOfBusiness 1 gives the SSN layout 000-00-0000, and any other value gives
            ' 00-0000000. Both masks hold nine digits, which ValidateData counts after removing
            ' dashes.
            If tmpRow.TypeOfBusiness = 1 Then
                SocialSecurityNoMaskedTextBox.Mask = "000-00-0000"
            Else
                SocialSecurityNoMaskedTextBox.Mask = "00-0000000"
            End If

        Catch err As Exception
            MyErrorHandler(err)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False with a message when validation fails, and nothing is written then. On True the
    ''' row has been pushed to the database.
    ''' </summary>
    Private Function SaveData() As Boolean


        If ValidateData() Then

            ' Every successful save stamps today's date into the amended-date field through its
            ' binding, whatever the checkbox shows.
            AmendedDateTextBox.Text = Today.ToShortDateString
            AmendedDateTextBox.DataBindings("Text").WriteValue()

            ' Pending edits in the controls are only in the row after EndEdit, so it must come
            ' before Update. An exception from Update is not caught here.
            ' Mono's EndEdit takes no value from the controls: the date above and the option groups write theirs.
            For Each g As VALRENO.Forms.GroupBoxExt In New VALRENO.Forms.GroupBoxExt() {optFormDistGroupBoxExt, optPlanGroupBoxExt, GroupBoxDistribCode} : g.DataBindings("SelectedValue").WriteValue() : Next
            TblF4807CcBindingSource.EndEdit()
            TblF4807CcTableAdapter.Update(DsClientData.tblF4807Cc)
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Verifique los signos de Exclamación"), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Every field check runs even after one fails, so each failing control gets its own
    ''' error-provider mark. An empty message clears a control's earlier mark, and the result is
    ''' True only when ErrCount stays 0.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim ErrCount As Integer = 0
        Dim errMsg As String = ""

        'Validate  SSN.

        If String.IsNullOrEmpty(SocialSecurityNoMaskedTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe incluir el seguro social de quien recibe el pago.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Replace("-", "").Length <> 9 Then
            ErrCount += 1
            errMsg = GetTextLanguage("Payee's SocialSecurity Number is Incomplete.", "El número de seguro social está incompleto.")
        ElseIf SocialSecurityNoMaskedTextBox.Text.Replace("-", "").Length = 9 Then
            If Not ValidSSN(SocialSecurityNoMaskedTextBox.Text.Replace("-", "")) Then
                ErrCount += 1
                errMsg = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
            End If
        End If
        CEGerror.SetError(SocialSecurityNoMaskedTextBox, errMsg)

        'Validate  Name
        errMsg = ""
        ' A one-character name such as "A" is rejected; two or more characters pass.
        If String.IsNullOrEmpty(NameTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Payee's Name Missing.", "Debe incluir el nombre de quien recibe el pago.")
        Else
            If NameTextBox.Text.Length < 2 Then
                errMsg = GetTextLanguage("Please include a minimum of 2 characters for the Payee Name.", "Incluya el menos 2 caracteres para el nombre.")
                ErrCount += 1
            End If
        End If
        CEGerror.SetError(NameTextBox, errMsg)


        'Validate Address
        errMsg = ""
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        Else
            If PayeeAddress1TextBox.Text.Length < 4 Then
                errMsg = GetTextLanguage("Please include a minimum of 4 characters for the Payee Name.", "Debe incluir al menos 4 caracteres en la dirección.")
                ErrCount += 1
            End If
        End If
        CEGerror.SetError(PayeeAddress1TextBox, errMsg)

        'Validate City
        errMsg = ""
        If String.IsNullOrEmpty(PayeeCityTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        Else
            ' ValidCity both requires four characters and rejects digits, so one message covers
            ' both failures.
            If Not ValidCity(PayeeCityTextBox.Text) Then
                ErrCount += 1
                errMsg = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
            End If
        End If
        CEGerror.SetError(PayeeCityTextBox, errMsg)

        'Validate State
        errMsg = ""
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Not ValidState(PayeeStateTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(PayeeStateTextBox, errMsg)

        'Validate ZipCode
        errMsg = ""
        If String.IsNullOrEmpty(PayeeZipMaskedTextBox.Text) Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        Else
            ' The text is trimmed before its length is checked, so "00 9" (four characters) fails
            ' here before ValidZipCode is called.
            If Trim(PayeeZipMaskedTextBox.Text).Length < 5 Then
                ErrCount += 1
                errMsg = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
            ElseIf Not ValidZipCode(PayeeZipMaskedTextBox.Text) Then
                ErrCount += 1
                errMsg = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
            End If
        End If
        CEGerror.SetError(PayeeZipMaskedTextBox, errMsg)

        'Validate  Amount Tributable
        errMsg = ""
        ' A missing selection falls back to 0, so an empty group fails the same as a value outside
        ' 1 to 3.
        If Utilities.IsNull(optFormDistGroupBoxExt.SelectedValue, 0) < 1 Or Utilities.IsNull(optFormDistGroupBoxExt.SelectedValue, 0) > 3 Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the Type of Distribution.", "Debe incluir el tipo de distribución.")
        End If
        CEGerror.SetError(optFormDistGroupBoxExt, errMsg)

        'Validate  Type Plan
        errMsg = ""
        If Utilities.IsNull(optPlanGroupBoxExt.SelectedValue, 0) < 1 Or Utilities.IsNull(optPlanGroupBoxExt.SelectedValue, 0) > 3 Then
            ErrCount += 1
            errMsg = GetTextLanguage("Please include the Type Plan.", "Debe incluir el tipo de plan.")
        End If
        CEGerror.SetError(optPlanGroupBoxExt, errMsg)

        'Validate  Distribution Code
        errMsg = ""

        ' Only the twelve single letters A through L are accepted; any other value, including no
        ' selection, counts as an error.
        Select Case GroupBoxDistribCode.SelectedValue
            Case "A" 'OK
            Case "B" 'OK
            Case "C" 'OK
            Case "D" 'OK
            Case "E" 'OK
            Case "F" 'OK
            Case "G" 'OK
            Case "H" 'OK
            Case "I" 'OK
            Case "J" 'OK
            Case "K" 'OK
            Case "L" 'OK
            Case Else
                ErrCount += 1
                errMsg = GetTextLanguage("The distrubution code must be between A to L.", "El código de distribución debe ser entre la A y L.")
        End Select

        CEGerror.SetError(GroupBoxDistribCode, errMsg)

        'Validate  Withheld

        errMsg = ""
        ' Withholding checks run only when Paid13 is above zero, and each withheld box is checked
        ' only when it holds a positive amount. A True result from the percent helpers counts as
        ' an error.
        If Paid13NumericTextBox.Value > 0 Then
            If Paid4NumericTextBox.Value > 0 AndAlso Withheld_WithPercent(Paid13NumericTextBox.Value, Paid4NumericTextBox.Value, 0.2D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 20% the tributable amount.", "La cantidad retenida debe ser el 20% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid4NumericTextBox, errMsg)

            errMsg = ""
            If Paid5NumericTextBox.Value > 0 AndAlso Withheld_WithPercent(Paid13NumericTextBox.Value, Paid5NumericTextBox.Value, 0.1D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid5NumericTextBox, errMsg)

            errMsg = ""
            If Paid6NumericTextBox.Value > 0 AndAlso Withheld_WithPercent(Paid13NumericTextBox.Value, Paid6NumericTextBox.Value, 0.1D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid6NumericTextBox, errMsg)

            errMsg = ""
            ' Paid7 is tested against a range of 10% to 20% of Paid13, and Paid10 further down
            ' against 20% to 29%; the others use a single rate.
            If Paid7NumericTextBox.Value > 0 AndAlso Withheld_WithPercentRange(Paid13NumericTextBox.Value, Paid7NumericTextBox.Value, 0.1D, 0.2D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 10% or 20% of the tributable amount.", "La cantidad retenida debe ser el 10% ó 20% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid7NumericTextBox, errMsg)

            errMsg = ""
            If Paid8NumericTextBox.Value > 0 AndAlso Withheld_WithPercent(Paid13NumericTextBox.Value, Paid8NumericTextBox.Value, 0.1D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid8NumericTextBox, errMsg)

            errMsg = ""
            If Paid9NumericTextBox.Value > 0 AndAlso Withheld_WithPercent(Paid13NumericTextBox.Value, Paid9NumericTextBox.Value, 0.1D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 10% the tributable amount.", "La cantidad retenida debe ser el 10% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid9NumericTextBox, errMsg)

            errMsg = ""
            If Paid10NumericTextBox.Value > 0 AndAlso Withheld_WithPercentRange(Paid13NumericTextBox.Value, Paid10NumericTextBox.Value, 0.2D, 0.29D) Then
                ErrCount += 1
                errMsg = GetTextLanguage("The amount withheld must be 20% or 29% of the tributable amount.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad tributable.")
            End If
            CEGerror.SetError(Paid10NumericTextBox, errMsg)

            errMsg = ""
        End If

        If ErrCount > 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Rejects a city shorter than four characters after trimming, or one containing any digit
    ''' character. For example "Ponce" passes and "Town1" fails.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean

        If City.Trim().Length < 4 Then
            Return False
        End If

        Dim c As Char
        For Each c In City
            ' Each character is tested alone, so a single digit anywhere in the name rejects it.
            If IsNumeric(c) Then
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' The digits are passed to Utilities.IsRepetitiveNumber and Utilities.IsConsecutiveNumber with
    ''' a length of 9, and a True from either rejects the number.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Returns False to keep the user on the form. The Validating handler turns that into a
    ''' cancelled Validating event, so focus stays put.
    ''' </summary>
    Public Function CloseForm() As Boolean

        'check if they want to save before closing

        If FormDeleted Then
            Return True
        End If

        ' Assumes the binding source has a current row; after a successful delete the method has
        ' already returned above.
        Dim drv As DataRowView = TblF4807CcBindingSource.Current

        ' The user is asked only when the row differs from its stored values and is still new or
        ' in an edit.
        If Utilities.DataRowChanged(drv.Row) Then
            If drv.IsNew Or drv.IsEdit Then

                ' Cancel stops the close and Yes saves. A failed save also stops the close, so the
                ' user can fix the marked fields.
                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "Desea guardar los cambios?"), MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel, My.Settings.MsgBoxTitle)
                    Case MsgBoxResult.Cancel
                        'Stop closing, go back to form and continue editing
                        Return False
                    Case MsgBoxResult.Yes
                        If SaveData() = False Then
                            'If there is an error while attempting to save - stay on form 
                            'to fix it. Otherwise the data will be lost and the user
                            'will blame the programmer
                            Return False
                        Else
                            If (SocialSecurityNoMaskedTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                                RaiseEvent OnSaveData()
                                OriginalSocialSecurity = SocialSecurityNoMaskedTextBox.Text
                                OriginalName = NameTextBox.Text
                            End If
                        End If
                    Case MsgBoxResult.No
                        ' Discards the pending edit on the current row, so leaving does not keep
                        ' unsaved values.
                        TblF4807CcBindingSource.CancelEdit()
                    Case Else
                        Exit Select
                End Select

            End If
        End If

        ' Reached for an unchanged row, after a successful save, after discarding, or for any
        ' other answer.
        Return True

    End Function

    ''' <summary>
    ''' One handler for all the amount boxes, so leaving any of them recomputes the totals.
    ''' </summary>
    Private Sub Paid12NumericTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Paid11NumericTextBox.Validating, Paid12NumericTextBox.Validating, Paid9NumericTextBox.Validating, Paid8NumericTextBox.Validating, Paid7NumericTextBox.Validating, Paid6NumericTextBox.Validating, Paid5NumericTextBox.Validating, Paid4NumericTextBox.Validating, Paid3NumericTextBox.Validating, Paid2NumericTextBox.Validating, Paid1NumericTextBox.Validating, Paid14DNumericTextBox.Validating, Paid14CNumericTextBox.Validating, Paid14BNumericTextBox.Validating, Paid14ANumericTextBox.Validating, Paid13NumericTextBox.Validating, Paid10NumericTextBox.Validating
        ComputeForm()
    End Sub

    ''' <summary>
    ''' EndEdit runs first so the value just typed is in the row before the sum reads it.
    ''' </summary>
    Private Sub ComputeForm()
        TblF4807CcBindingSource.EndEdit()

        Dim drv As DataRowView = TblF4807CcBindingSource.Current
        Dim tmpF4807C As dsClientData.tblF4807CcRow = drv.Row

        With tmpF4807C

            ' The sum of Paid15A to Paid15D is shown in Paid14E and then written into Paid15E on
            ' the row. For example 100 + 50 + 0 + 25 shows and stores 175.
            Paid14ENumericTextBox.Value = (tmpF4807C.Paid15A + tmpF4807C.Paid15B + tmpF4807C.Paid15C + tmpF4807C.Paid15D)
            ' Line 12 carries the same total, as on the original.
            .Paid15E = Paid14ENumericTextBox.Value
            .Paid12 = .Paid15E

        End With
    End Sub

    ''' <summary>
    ''' Applies the same mask rule as LoadData, so switching business type between 1 and any other
    ''' value changes the SSN format at once.
    ''' </summary>
    Private Sub TypeOfBusinessComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypeOfBusinessComboBox.SelectedIndexChanged
        If TypeOfBusinessComboBox.SelectedValue = 1 Then
            SocialSecurityNoMaskedTextBox.Mask = "000-00-0000"
        Else
            SocialSecurityNoMaskedTextBox.Mask = "00-0000000"
        End If
    End Sub
End Class
