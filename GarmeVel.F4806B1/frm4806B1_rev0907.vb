Imports System.IO
Imports System.Xml
Imports VALRENO.Utilities
Imports VALRENO.DateTimeProcessing
Partial Public Class frm4806B1_rev0907
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents CompanyPhysicalAddress1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPhysicalAddress2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPostalCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPostalStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPostalZipMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CompanyIndustrialCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyMuninIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblBasicInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBasicInfoTableAdapter As GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
    Friend WithEvents TblMunicipalCodesBindingSource As System.Windows.Forms.BindingSource

    Dim Utilities As New VALRENO.Utilities.Functions                  'Instance of the utilities object
    Dim TaxReturn As Object                        'Instance of the tax return object
    Dim Connection As OleDb.OleDbConnection         'Instance of the connection object
    Dim EntityID As Integer                         'Instance of entity ID (associated to the fact that it's IND or BUS)
    Private ENGLanguage As Boolean = True           'Language flag  set to true as default, will be tested in constructor

    ''' <summary>
    ''' Builds the screen for one tax return and entity. The steps run in order: pick the connection
    ''' and entity from the host type, load the data, load the municipal codes, then apply colours,
    ''' language and read-only rules, and compute the form.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal EntityID As Integer)
        ' This call is needed by the designer.
        InitializeComponent()
        TaxReturn = theTaxReturn
        ' Add any initialization after the InitializeComponent() call.
        If MyHostType = ReturnType.ANNUAL Then
            Me.Connection = CType(theTaxReturn, AnnualTaxReturn).FileConnection
            Me.EntityID = CType(theTaxReturn, AnnualTaxReturn).EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Me.Connection = CType(theTaxReturn, InformativeTaxReturn).FileConnection
            Me.EntityID = CType(theTaxReturn, InformativeTaxReturn).EntityID
        Else
            Me.Connection = CType(theTaxReturn, IELTaxReturn).FileConnection
            Me.EntityID = CType(theTaxReturn, IELTaxReturn).EntityID
            CollapsablePanel4.Visible = False
            Label2.Visible = False
            chkOrigAmended.Height = 0
            chkOrigAmended.Width = 0
            Label44.Visible = False
            AmendedDateTextBox.Visible = False
            'Test for language
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        'Load the data
        LoadData(Me.EntityID)

        Dim xmlr As System.IO.StringReader = _
           New System.IO.StringReader(My.Resources.MunicipalCodes)
        Dim xmltr As XmlTextReader = New XmlTextReader(xmlr)
        ' The municipal codes are read into the dataset each time the screen is built. They come
        ' from the embedded resource, not from the return's file.
        Me.DsClientData.tblMunicipalCodes.ReadXml(xmltr)

        'Apply default setup
        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor
        'Change color and warnings
        If MyHostType = ReturnType.IEL Then
            CustomPanel3.Visible = False
            ChangeLanguage()

            F4806B1_C1_L01NumericTextBox.ReadOnly = True
            F4806B1_C1_L02NumericTextBox.ReadOnly = True
            F4806B1_C1_L03NumericTextBox.ReadOnly = True
            F4806B1_C1_L04NumericTextBox.ReadOnly = True
            F4806B1_C1_L05NumericTextBox.ReadOnly = True
            F4806B1_C1_L06NumericTextBox.ReadOnly = True
            F4806B1_C1_L07NumericTextBox.ReadOnly = True
            F4806B1_C1_L08NumericTextBox.ReadOnly = True
            F4806B1_C1_L09NumericTextBox.ReadOnly = True
            F4806B1_C1_L10NumericTextBox.ReadOnly = True
            F4806B1_C2_L01NumericTextBox.ReadOnly = True
            F4806B1_C2_L02NumericTextBox.ReadOnly = True
            F4806B1_C2_L03NumericTextBox.ReadOnly = True
            F4806B1_C2_L05NumericTextBox.ReadOnly = True
            F4806B1_C2_L06NumericTextBox.ReadOnly = True
            F4806B1_C2_L07NumericTextBox.ReadOnly = True
            F4806B1_C2_L08NumericTextBox.ReadOnly = True
            F4806B1_C2_L09NumericTextBox.ReadOnly = True
            F4806B1_C2_L10NumericTextBox.ReadOnly = True


        Else
            CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel3.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel3.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel4.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel4.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
        End If
        CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
        CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
        CollapsablePanel3.HeadingFont = My.Settings.DefaultHeaderFont
        CollapsablePanel4.HeadingFont = My.Settings.DefaultHeaderFont

        ComputeForm()
    End Sub
    Private Sub frm4806B1_rev0907_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The municipal list is bound by now: show the company's municipality in it.
        Me.TblBasicInfoBindingSource.ResetCurrentItem()
        ComputeForm()
    End Sub
    'Added 10/02/08
    Private Sub frm4806B1_rev0907_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not CloseForm() Then e.Cancel = True
    End Sub
    Private Sub ChangeLanguage()
        If ENGLanguage = False Then
            CollapsablePanel1.HeaderText = "Información Básica"

            CollapsablePanel2.HeaderText = "Parte 1"
            CollapsablePanel3.HeaderText = "Parte 2 - Relación de Depósitos y Contribución Retenida"
        End If

    End Sub
    Private Function SaveData() As Boolean
        If ValidData() Then
            Try
                ' EndEdit pushes pending edits from the bound controls into the row, so Update
                ' writes them.
                Me.TblF4806B1BindingSource.EndEdit()
                Me.TblF4806B1TableAdapter.Update(DsClientData.tblF4806B1)
                ' This assumes the entity has at least one tblF4806B1 row. An empty table throws
                ' here, after the first Update has already run. The error goes to MyErrorHandler
                ' and the method returns False.
                Dim rowF4806B1 As DsClientData.tblF4806B1Row = CType(DsClientData.tblF4806B1.Rows(0), DsClientData.tblF4806B1Row)
                Me.TblF4806B1TableAdapter.Update2(Me.F4806B1_C1_L10NumericTextBox.Value, Me.F4806B1_C2_L10NumericTextBox.Value, Me.F4806B1_C3_L10NumericTextBox.Value, Me.F4806B1_C4_L10NumericTextBox.Value, Me.F4806B1_C5_L10NumericTextBox.Value, Me.F4806B1_C6_L10NumericTextBox.Value, Me.F4806B1_C7_L10NumericTextBox.Value, rowF4806B1.F4806B1ID)
                ' The municipality shown is written to the row first: under Mono EndEdit takes nothing from the list.
                Me.CompanyMuninIDComboBox.DataBindings("SelectedValue").WriteValue()
                Me.TblBasicInfoBindingSource.EndEdit()
                Me.TblBasicInfoTableAdapter.Update(DsClientData.tblBasicInfo)
                Return True
            Catch ex As Exception
                MyErrorHandler(ex)
                Return False
            End Try
        Else
            MsgBox(GetTextLanguage("Please review all exclamations points.", "Favor de verificar los signos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If

    End Function
    ''' <summary>
    ''' Every field is checked even after an error is found, so all error icons show at once.
    ''' ErrorDescription is reset before each field, so calling SetError with an empty text clears
    ''' an icon left from an earlier check.
    ''' </summary>
    Private Function ValidData() As Boolean
        Dim ErrorDescription As String = ""
        Dim countErrors As Integer = 0
        'Check for errors. If any, place in countErrors.
        'BASIC INFO
        '--Type of Business
        If F4806B1TypeOfIndustryTextBox.Text.Trim.Length < 5 Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("You must include the Type of Business.", "Debe incluir el tipo de negocio.")
        End If
        CEGerror.SetError(Me.F4806B1TypeOfIndustryTextBox, ErrorDescription)
        '--Address
        ErrorDescription = ""
        If String.IsNullOrEmpty(CompanyPhysicalAddress1TextBox.Text) = True Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("You must include the Address.", "Debe incluir la Dirección.")
        ElseIf CompanyPhysicalAddress1TextBox.Text.Length < 4 Then
            ErrorDescription = GetTextLanguage("Please include a minimum of 4 characters for the Payee Address.", "Debe incluir al menos 4 caracteres en la dirección.")
            countErrors += 1
        End If
        CEGerror.SetError(Me.CompanyPhysicalAddress1TextBox, ErrorDescription)
        '--Address 2 optional
        '--City
        ErrorDescription = ""
        If String.IsNullOrEmpty(CompanyPostalCityTextBox.Text) = True Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf ValidCity(CompanyPostalCityTextBox.Text) = False Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        CEGerror.SetError(Me.CompanyPostalCityTextBox, ErrorDescription)
        '--State
        ErrorDescription = ""
        If String.IsNullOrEmpty(CompanyPostalStateTextBox.Text) = True Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf ValidState(CompanyPostalStateTextBox.Text) = False Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If
        CEGerror.SetError(Me.CompanyPostalStateTextBox, ErrorDescription)
        '--MaskTextBox
        ErrorDescription = ""
        If String.IsNullOrEmpty(CompanyPostalZipMaskedTextBox.Text) = True Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(CompanyPostalZipMaskedTextBox.Text).Length < 5 Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf ValidZipCode(CompanyPostalZipMaskedTextBox.Text) = False Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        CEGerror.SetError(Me.CompanyPostalZipMaskedTextBox, ErrorDescription)
        '--Change of address GROUPBOXEXT1
        ErrorDescription = ""
        ' A value of 0 means no choice was made for the change of address.
        If GroupBoxExt1.SelectedValue = 0 Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please select if there was a change of address.", "Favor de seleccionar si hubo cambio de dirección.")
        End If
        CEGerror.SetError(Me.GroupBoxExt1, ErrorDescription)
        '--Industrial Code
        ErrorDescription = ""
        If CompanyIndustrialCodeTextBox.Text.Length = 0 Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the industrial code.", "Favor de incluir el código industrial.")
        End If
        CEGerror.SetError(Me.CompanyIndustrialCodeTextBox, ErrorDescription)
        '--Municipal Code
        ErrorDescription = ""
        If CStr(CompanyMuninIDComboBox.SelectedValue) = "" Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("Please include the municipal code.", "Favor de incluir el código municipal.")
        End If
        CEGerror.SetError(Me.CompanyMuninIDComboBox, ErrorDescription)
        '--Check for Taxes Paid Totals equal or tie
        ErrorDescription = ""
        ' Each Part 1 total must equal its Part 2 total exactly: taxes paid, taxes withheld and
        ' deposits.
        If F4806B1_C1_TotalNumericTextBox.Value <> TaxPaidTotalNumericTextBox.Value Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If
        CEGerror.SetError(Me.TaxPaidTotalNumericTextBox, ErrorDescription)
        '--Check for Taxes Withheld Totals equal or tie
        ErrorDescription = ""
        If F4806B1_C2_TotalNumericTextBox.Value <> TaxWithTotalNumericTextBox.Value Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If
        CEGerror.SetError(Me.TaxWithTotalNumericTextBox, ErrorDescription)
        '--Check for Deposit Totals equal or tie
        ErrorDescription = ""
        If F4806B1_C5_TotalNumericTextBox.Value <> TaxDepTotalNumericTextBox.Value Then
            countErrors += 1
            ErrorDescription = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If
        CEGerror.SetError(Me.TaxDepTotalNumericTextBox, ErrorDescription)
        ErrorDescription = ""
        If countErrors > 0 Then
            ' Assigning to the function name returns False when at least one error was counted.
            ValidData = False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The state must be exactly 2 characters after trimming, with no digits. The loop runs over
    ''' the untrimmed text. For example, "PR" passes and "P1" fails.
    ''' </summary>
    Private Function ValidState(ByVal State As String) As Boolean
        If State.Trim.Length = 2 Then
            Dim StateMember As Char
            For Each StateMember In State
                If IsNumeric(StateMember) Then
                    Return False
                End If
            Next
        Else
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' The city must be at least 4 characters after trimming, with no digits anywhere. For example,
    ''' "Ponce" passes and "Bo 2" fails.
    ''' </summary>
    Private Function ValidCity(ByVal City As String) As Boolean
        If City.Trim.Length < 4 Then Return False
        Dim CityMember As Char
        For Each CityMember In City
            If IsNumeric(CityMember) Then Return False
        Next
        Return True
    End Function
    Private Sub LoadData(ByVal EntityID As Integer)
        Try
            ' Both adapters share the return's file connection, and both are filled for the same
            ' EntityID.
            Me.TblF4806B1TableAdapter.Connection = Me.Connection
            Me.TblF4806B1TableAdapter.Fill(Me.DsClientData.tblF4806B1, EntityID)
            Me.TblBasicInfoTableAdapter.Connection = Me.Connection
            Me.TblBasicInfoTableAdapter.Fill(Me.DsClientData.tblBasicInfo, EntityID)
            'Modify form's label to correct year
            HeaderTextLabel.Text = GetTextLanguage("Form 480.6B.1 for Year ", "Forma 480.6B.1 para el año ") & MyCurrentTaxYear
            ' When the return is not amended, the amended date is cleared and locked, and its date
            ' picker is hidden.
            If chkOrigAmended.Checked = True Then
                AmendedDateTextBox.ReadOnly = False
                btnAmendedDate.Visible = True
            Else
                AmendedDateTextBox.ReadOnly = True
                AmendedDateTextBox.Text = ""
                btnAmendedDate.Visible = False
            End If
        Catch ex As Exception
            ' A load error is reported, and the screen goes on with whatever was filled before the
            ' error.
            MyErrorHandler(ex)
        End Try
    End Sub
    '''' <summary>
    '''' Check for valid characters in Zip field
    '''' </summary>
    '''' <param name="Zip">String to be evaluated</param>
    '''' <returns>True if it meets the requirements or false if not</returns>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        'Must contain only digits
        'Must be 5 or 9 positions long
        'Cannot be 5 or 9 duplicates of any single digit

        'Test for validity
        Dim Index As Integer
        ' Mid is 1-based, so the loop covers every character. Any non-digit, including a space or
        ' a dash, fails the check.
        For Index = 1 To Zip.Length
            If IsNumeric(Mid(Zip, Index, 1)) = False Then Return False
        Next

        ' These literals reject repeated-digit and sequential codes. For example, "00000" and
        ' "123456789" fail, while "00901" passes.
        Select Case Zip                    'Check for multiple duplicates
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345"
                Return False
            Case "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False
        End Select

        ' The length is checked last. An empty string passes the two checks above and fails here,
        ' and a 6-digit code also fails here.
        If Not (Zip.Trim.Length = 5 Or Zip.Trim.Length = 9) Then       'Check for correct length
            Return False                        'Wrong length return false
        End If

        'Return true for a valid input
        Return True
    End Function
    '''' <summary>
    '''' Returns either English of Spanish text
    '''' </summary>
    '''' <param name="parEnglishText">The English text</param>
    '''' <param name="parSpanishText">The Spanish text</param>
    '''' <returns>The accordingly text</returns>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
    '''' <summary>
    '''' This code will make sure that any changes on the form are saved before it is closed  
    '''' </summary>
    '''' <remarks>This process must happen before we move to another form, or before we close this one</remarks>
    Public Function CloseForm() As Boolean
        ' Only the tblF4806B1 row is checked, so changes made only to the basic info do not
        ' trigger the save prompt.
        Dim rowView As System.Data.DataRowView = CType(TblF4806B1BindingSource.Current, DataRowView)
        If rowView Is Nothing Then Return True
        If Utilities.DataRowChanged(rowView.Row) Then
            ' The user is asked only when the row differs from the stored values and is new, still
            ' being edited, or holds edits ComputeForm has already committed (its EndEdit ends the edit).
            If rowView.IsNew Or rowView.IsEdit Or rowView.Row.RowState <> DataRowState.Unchanged Then
                'this is so that we only save if the data has actually changed from what is in the DB
                Dim response As MsgBoxResult
                ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the same value as YesNoCancel.
                ' That is why the answers tested below are Yes, No and Cancel.
                response = MsgBox(GetTextLanguage("Do you wish to save changes made?", "Quiere guardar los cambios?"), _
                                  MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                ' Cancel and a failed save both return False, which keeps the user on this screen.
                ' No throws away the pending edit and lets the user leave.
                If response = MsgBoxResult.Cancel Then
                    'this is the Cancel choice.. we still don't close
                    Return False
                ElseIf response = MsgBoxResult.Yes Then
                    'this is the yes
                    If Not SaveData() Then
                        'if we were unsuccessful in saving the data, then we won't close the form
                        Return False
                    End If
                ElseIf response = MsgBoxResult.No Then
                    'this is the case where they choose not to save the data then we cancel the edits
                    TblF4806B1BindingSource.CancelEdit()

                End If
            End If
        End If
        Return True
    End Function

End Class
