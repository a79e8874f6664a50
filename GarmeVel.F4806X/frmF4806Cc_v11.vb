' Edits one correction record of the F4806X C table for the tax return passed in. The constructor
' casts that return according to the host type, takes its connection and entity ID, fills the
' bound table for the record ID, and then styles the panels. ValidateData marks each bad field and
' counts failures, and SaveData writes the row only when that count is zero. CloseForm asks
' whether to save pending edits and is shared by the Validating handler and the Cancel button.
' Save, Print and Delete report back to the host through OnSaveData and OnDeleted, and Cancel and
' Delete remove the form from the return's container panel.
Imports GarmeVel.modUtilities

Partial Public Class frmF4806Cc_v11

    ''' <summary>
    ''' Held as Object because its concrete type depends on the host type. It is cast once in the
    ''' constructor and later passed to TaxReturnContainer when the form removes itself.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Set once in the constructor, before LoadData runs. The bound table adapter and the adapters
    ''' built for printing all use this connection.
    ''' </summary>
    Private Connection As System.Data.OleDb.OleDbConnection
    Private EntityID As Integer
    ''' <summary>
    ''' Stays True unless the IEL branch of the constructor finds a non-English UI culture.
    ''' GetTextLanguage reads it for every message and caption.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Record key used by LoadData, the delete call and the print query. ReloadData replaces it
    ''' from outside the form.
    ''' </summary>
    Public theF4806XID As Integer
    Private thePayeeID As Integer
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Passed unchanged to Printpdf.Print as the form type.
    ''' </summary>
    Private ThisFormF4806XType As String = "5"
    ''' <summary>
    ''' Set only after the delete call returns without an exception.
    ''' </summary>
    Private FormDeleted As Boolean = False
    ''' <summary>
    ''' Raised after a successful save only when the SSN or name text differs from
    ''' OriginalSocialSecurity or OriginalName.
    ''' </summary>
    Public Event OnSaveData()
    Public Event OnDeleted()
    ''' <summary>
    ''' After a successful save, the current SSN and name are compared with these two fields to
    ''' decide whether OnSaveData is raised.
    ''' </summary>
    Private OriginalSocialSecurity As String
    Private OriginalName As String

    ''' <summary>
    ''' The ID must be stored before LoadData runs, because the fill query uses it. Each branch
    ''' casts theTaxReturn to one concrete type, so a return object of a different type makes CType
    ''' throw here.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ''Add any initialization after the InitializeComponent() call

        theF4806XID = F4806XID

        TaxReturn = theTaxReturn

        ' The ANNUAL and PARENT hosts also wire their entity-selection change to LoadData, so the
        ' form refills for the current ID. The IEL branch sets no such handler.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TmpTaxReturn As AnnualTaxReturn
            TmpTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Connection = TmpTaxReturn.FileConnection
            EntityID = TmpTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData


        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TmpTaxReturn As InformativeTaxReturn
            TmpTaxReturn = CType(theTaxReturn, InformativeTaxReturn)
            Connection = TmpTaxReturn.FileConnection
            EntityID = TmpTaxReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData


        Else
            Dim TmpTaxReturn As IELTaxReturn
            TmpTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Connection = TmpTaxReturn.FileConnection
            EntityID = TmpTaxReturn.EntityID
            ' The UI culture's language is compared, so "en-US" selects English too; "es-PR" compares unequal
            ' and gets the Spanish text. ANNUAL and PARENT hosts never reach this line, so they
            ' keep the English default.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Every branch above sets Connection first, because LoadData hands it to the table adapter
        ' before filling.
        LoadData()

        ' Non-IEL hosts get colors and fonts on both panel headings. The IEL host gets heading
        ' fonts only, Spanish headings when ENGLanguage is False, and CustomPanel3, Label21 and
        ' the amended box hidden.
        If MyHostType <> ReturnType.IEL Then
            With My.Settings
                Me.Font = .DefaultFont
                Me.ForeColor = .DefaultForeColor
                Me.BackColor = .DefaultBackgroundColor
                Me.CollapsablePanel1.HeadingBackColor = .DefaultHeaderBackgroundColor
                Me.CollapsablePanel1.HeadingFont = .DefaultHeaderFont
                Me.CollapsablePanel1.HeadingForeColor = .DefaultHeaderForeColor
                Me.CollapsablePanel2.HeadingBackColor = .DefaultHeaderBackgroundColor
                Me.CollapsablePanel2.HeadingFont = .DefaultHeaderFont
                Me.CollapsablePanel2.HeadingForeColor = .DefaultHeaderForeColor
            End With

        Else
            With My.Settings
                Me.Font = .DefaultFont
                Me.ForeColor = .DefaultForeColor
                Me.BackColor = .DefaultBackgroundColor
                Me.CustomPanel3.Visible = False
                Me.CollapsablePanel1.HeadingFont = .DefaultHeaderFont
                Me.CollapsablePanel2.HeadingFont = .DefaultHeaderFont
                If ENGLanguage = False Then
                    Me.CollapsablePanel1.HeaderText = "INFORMACION DE QUIEN RECIBE EL PAGO"
                    Me.CollapsablePanel2.HeaderText = "INFORMACION SOBRE INGRESOS SUJETOS A RETENCION - NO RESIDENTES"
                End If
                Me.Label21.Visible = False
                Me.F4806XAmendedCheckBox.Visible = False

            End With

        End If

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Cancelling keeps the form open when the user picks Cancel or the save fails validation.
    ''' btnCancel calls CloseForm itself and then turns CausesValidation off before disposing.
    ''' </summary>
    Private Sub frmF4806Cc_v11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If CloseForm() = False Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Goes straight to LoadData without calling CloseForm, so no save prompt appears before the
    ''' refill.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF4806XID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Errors go to ErrorHandler and are not rethrown, so a failed fill leaves the form open with
    ''' whatever the table already held.
    ''' </summary>
    Private Sub LoadData()
        Try
            Me.TblF4806XCTableAdapter.Connection = Connection

            ' Clears the error icons first, so marks left over from a previous record or
            ' validation pass don't stay on screen.
            ClearErrors()

            Me.TblF4806XCTableAdapter.Fill(Me.DsClientData.tblF4806XC, theF4806XID)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Validation runs before anything is written. On failure the user sees a single summary
    ''' message, and the icons set by ValidateData point to the fields.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() Then
            ' EndEdit commits the value still being typed in a bound control to the row. Without
            ' it, Update would not see that last edit.
            TblF4806XCBindingSource.EndEdit()
            ' Update is not wrapped in Try, so a database error propagates to the button or
            ' CloseForm that called SaveData.
            Me.TblF4806XCTableAdapter.Update(DsClientData.tblF4806XC)
            Return True
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Por favor revise todos los puntos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If

    End Function

    ''' <summary>
    ''' Both Utilities checks run over the full length of the string. ValidateData calls this only
    ''' after the empty and length checks, so SSN always has at least 4 characters here.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean
        If Utilities.IsRepetitiveNumber(SSN, SSN.Length) Or Utilities.IsConsecutiveNumber(SSN, SSN.Length) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Every field is checked even after one fails, so all error icons show at once. Passing an
    ''' empty message to SetError clears that field's icon. Each failure adds one to i. For example,
    ''' a missing SSN plus a zip of "123" gives i = 2, sets two icons and returns False.
    ''' </summary>
    Private Function ValidateData() As Boolean

        Dim PaidMissingGeneric As String
        Dim withheldPercent2 As Decimal
        Dim paid2 As Decimal
        Dim i As Integer = 0

        Dim ErrorMessage As String = ""

        ' The SSN branches are ordered empty, then length, then digit pattern, so only the first
        ' failing rule sets the message.
        If String.IsNullOrEmpty(SocialSecurityNoTextBox.Text) = True Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number Missing.", "Debe entrar el número de seguro social.")
        ElseIf SocialSecurityNoTextBox.Text.Length < 4 Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Payee's SocialSecurity Number is Invalid.", "El seguro social no es válido.")
        ElseIf ValidSSN(SocialSecurityNoTextBox.Text) = False Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido.")
        End If

        CEGerror.SetError(Me.SocialSecurityNoTextBox, ErrorMessage)

        ErrorMessage = ""

        ' Name length is measured without Trim, unlike city, state and zip. "Al " is 3 characters
        ' long and passes.
        If String.IsNullOrEmpty(NameTextBox.Text) = True Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Payee's Name Missing.", "Falta el nombre del pagador.")
        ElseIf NameTextBox.Text.Length < 3 Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 3 characters for the Payee Name.", "Incluya el menos 3 caracteres para el nombre.")
            i = i + 1
        End If

        CEGerror.SetError(Me.NameTextBox, ErrorMessage)

        ErrorMessage = ""

        'Payee's Information
        If String.IsNullOrEmpty(PayeeAddress1TextBox.Text) = True Then
            i = i + 1
            ErrorMessage = GetTextLanguage("You must include the Address.", "Debe Incluir la Dirección.")
        ElseIf PayeeAddress1TextBox.Text.Length < 3 Then
            ErrorMessage = GetTextLanguage("Please include a minimum of 3 characters for the Address.", "Incluya el menos 3 caracteres para la dirección.")
            i = i + 1
        End If

        CEGerror.SetError(Me.PayeeAddress1TextBox, ErrorMessage)

        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeCityTextBox.Text) = True Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Trim(PayeeCityTextBox.Text).Length < 4 Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If

        CEGerror.SetError(Me.PayeeCityTextBox, ErrorMessage)
        ErrorMessage = ""


        ' The state rule needs at least 2 characters after trimming, so " N " fails and "NY"
        ' passes.
        If String.IsNullOrEmpty(PayeeStateTextBox.Text) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Trim(PayeeStateTextBox.Text).Length < 2 Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If

        CEGerror.SetError(Me.PayeeStateTextBox, ErrorMessage)
        ErrorMessage = ""

        If String.IsNullOrEmpty(PayeeZipTextBox.Text) = True Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(PayeeZipTextBox.Text).Length < 5 Then
            i = i + 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        End If

        CEGerror.SetError(Me.PayeeZipTextBox, ErrorMessage)
        ErrorMessage = ""

        paid2 = CDec(Me.F4806Paid04NumericTextBox.Text)
        withheldPercent2 = CDec(Me.F4806Paid07NumericTextBox.Text)

        ' This text is built without GetTextLanguage, so it shows in English under both language
        ' settings.
        PaidMissingGeneric = "- Every amount paid must have a withheld amount." + vbCrLf + _
            "- The amount withheld can not be greater than the amount paid."

        If WithheldMissing(Me.F4806Paid01NumericTextBox.Value, Me.F4806With01NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid01NumericTextBox.Value, Me.F4806With01NumericTextBox.Value, 0.2D, 0.29D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With01NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid02NumericTextBox.Value, Me.F4806With02NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercent(Me.F4806Paid02NumericTextBox.Value, Me.F4806With02NumericTextBox.Value, 0.2D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be at least 20% the amount paid.", "La cantidad retenida debe ser al menos el 20% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With02NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid03NumericTextBox.Value, Me.F4806With03NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid03NumericTextBox.Value, Me.F4806With03NumericTextBox.Value, 0.1D, 0.25D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 10% or 25% the amount paid.", "La cantidad retenida debe ser el 10% ó 25% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With03NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid04NumericTextBox.Value, Me.F4806With04NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercent(Me.F4806Paid04NumericTextBox.Value, Me.F4806With04NumericTextBox.Value, 0.1D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With04NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid05NumericTextBox.Value, Me.F4806With05NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid05NumericTextBox.Value, Me.F4806With05NumericTextBox.Value, 0.2D, 0.29D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With05NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid06NumericTextBox.Value, Me.F4806With06NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercent(Me.F4806Paid06NumericTextBox.Value, Me.F4806With06NumericTextBox.Value, 0.1D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With06NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid07NumericTextBox.Value, Me.F4806With07NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid07NumericTextBox.Value, Me.F4806With07NumericTextBox.Value, 0.2D, 0.29D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With07NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid08NumericTextBox.Value, Me.F4806With08NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid08NumericTextBox.Value, Me.F4806With08NumericTextBox.Value, 0.2D, 0.29D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With08NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid09NumericTextBox.Value, Me.F4806With09NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercentRange(Me.F4806Paid09NumericTextBox.Value, Me.F4806With09NumericTextBox.Value, 0.2D, 0.29D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be 20% or 29% the amount paid.", "La cantidad retenida debe ser el 20% ó 29% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With09NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid10NumericTextBox.Value, Me.F4806With10NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        ElseIf Withheld_WithPercent(Me.F4806Paid10NumericTextBox.Value, Me.F4806With10NumericTextBox.Value, 0.1D) Then
            i = i + 1
            ErrorMessage = GetTextLanguage("The amount withheld must be at least 10% the amount paid.", "La cantidad retenida debe ser al menos el 10% de la cantidad pagada.")
        End If
        CEGerror.SetError(Me.F4806With10NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        If WithheldMissing(Me.F4806Paid11NumericTextBox.Value, Me.F4806With11NumericTextBox.Value) Then
            i = i + 1
            ErrorMessage = PaidMissingGeneric
        End If

        CEGerror.SetError(Me.F4806With11NumericTextBox, ErrorMessage)
        ErrorMessage = ""

        ' The count matters only as zero or nonzero; SaveData proceeds only on zero.
        If i > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns False to keep the form open (Cancel, or a save that fails) and True otherwise,
    ''' including after No, which discards the edits. The cast expects the binding source to have a
    ''' current row.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim datarow As DataRowView = CType(Me.TblF4806XCBindingSource.Current, DataRowView)

        ' The prompt appears only when DataRowChanged reports a change and the row view is also
        ' new or in edit.
        If Utilities.DataRowChanged(datarow.Row) Then

            If (datarow.IsNew Or datarow.IsEdit) Then
                Dim Msg As MsgBoxResult
                Msg = MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Desea guardar los cambios realizados?"), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                If Msg = MsgBoxResult.Cancel Then
                    Return False
                ElseIf Msg = MsgBoxResult.Yes Then
                    ' A failed save returns False, so the caller keeps the form and the error
                    ' icons stay visible.
                    If SaveData() = False Then
                        Return False
                    Else 'Save was succesfull
                        If (SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                            RaiseEvent OnSaveData()
                        End If

                    End If
                ElseIf Msg = MsgBoxResult.No Then
                    ' CancelEdit drops the uncommitted edits of the current item, so the row goes
                    ' back to its values from before this edit.
                    Me.TblF4806XCBindingSource.CancelEdit()
                End If
            End If
        End If

        Return True

    End Function

    'Clear Error Icons
    Private Sub ClearErrors()
        ' Also clears BankAcctNumberTextBox, which ValidateData never marks.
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
        Me.CEGerror.SetError(Me.F4806With10NumericTextBox, "")
        Me.CEGerror.SetError(Me.F4806With11NumericTextBox, "")
    End Sub

    ''' <summary>
    ''' Picks between the two texts only by ENGLanguage, so every message follows the language
    ''' chosen in the constructor.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

#Region " All Button Clicks "
    ''' <summary>
    ''' Any change sets the box back to checked, so once checked the user cannot uncheck it.
    ''' </summary>
    Private Sub F4806XAmendedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4806XAmendedCheckBox.CheckedChanged
        F4806XAmendedCheckBox.Checked = True
    End Sub

    ''' <summary>
    ''' The success message shows before OnSaveData, and the event fires only when the SSN or name
    ''' differs from the stored originals.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

            If (SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
            End If

        End If
    End Sub

    ''' <summary>
    ''' CloseForm may save or discard before removal. The form removes itself by disposing the
    ''' control found under its own Name in the return's container panel, so it must sit in that
    ''' panel under that name.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() = False Then
            Exit Sub
        Else
            Dim ReturnContainer As Panel
            ReturnContainer = TaxReturnContainer(TaxReturn)
            CausesValidation = False
            ReturnContainer.Controls(Me.Name).Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Saves first so the report query reads the stored data. Nothing prints if validation fails.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

            If (SocialSecurityNoTextBox.Text <> OriginalSocialSecurity) Or (NameTextBox.Text <> OriginalName) Then
                RaiseEvent OnSaveData()
            End If

            Dim myPrintpdf As New Printpdf
            Dim Dataset_F4806XC As New dsClientData
            ' A new dataset and new adapters are used, so the report data is separate from the
            ' bound table that is being edited.
            Dim dsF4806XCTableAdapter As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
            Dim tblBasicInfoTableAdapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            tblBasicInfoTableAdapter.Connection = Connection
            dsF4806XCTableAdapter.Connection = Connection


            dsF4806XCTableAdapter.FillCorrByFormID(Dataset_F4806XC.tblF4806X_rpt, theF4806XID)
            If MyHostType <> ReturnType.IEL Then
                ' Index 0 needs FillCorrByFormID to have returned at least one row. EFiled is set
                ' only in the report dataset, which is never passed to Update.
                Dataset_F4806XC.tblF4806X_rpt(0).EFiled = True
            End If

            ' Basic info is filled by EntityID, not by the record ID, so it comes from the entity
            ' taken from the return in the constructor.
            tblBasicInfoTableAdapter.Fill(Dataset_F4806XC.tblBasicInfo, EntityID)

            myPrintpdf.Print(Dataset_F4806XC, ThisFormF4806XType)

        End If
    End Sub

    ''' <summary>
    ''' Two confirmations are required, Yes and then OK, before the delete runs, and the delete is
    ''' keyed by theF4806XID.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox(GetTextLanguage("Are you sure you want to delete the Return?", "¿Esta seguro de que desea borrar esta forma?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez borre esta forma se borrara toda la información. ¿Desea continuar?"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                Try
                    Me.TblF4806XCTableAdapter.Connection = Connection
                    Me.TblF4806XCTableAdapter.Delete(theF4806XID)
                    FormDeleted = True
                    RaiseEvent OnDeleted()
                Catch ex As Exception
                    ErrorHandler(ex)
                End Try
                ' This runs after the Try block, so the form is disposed even when the delete
                ' threw. OnDeleted is raised only when it did not throw.
                Dim ReturnContainer As Panel
                ReturnContainer = TaxReturnContainer(TaxReturn)
                ReturnContainer.Controls(Me.Name).Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The key code goes to Utilities.KeyEvent, and the string it returns is sent with SendKeys to
    ''' the window that has focus.
    ''' </summary>
    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub
#End Region

    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmendedDate.Click

        ' The calendar is built with the year after CurrentTaxYear; a current tax year of N gives
        ' N + 1.
        Dim TmpCalendar As VALRENO.Utilities.Calendar = New VALRENO.Utilities.Calendar(CurrentTaxYear + 1)

        ' The current text is passed in as the starting value, and whatever OpenCalendar returns
        ' replaces the text.
        AmendedDateTextBox.Text = TmpCalendar.OpenCalendar(AmendedDateTextBox.Text, Nothing)

    End Sub

End Class
