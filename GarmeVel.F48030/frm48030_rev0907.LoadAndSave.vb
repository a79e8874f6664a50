' Provides the data-entry panel for Form 480.30: it loads one entity's Part I, Part II and
' basic-information rows through table adapters on the host return's connection, binds them to
' controls, validates them with error marks, and writes them back. The constructor picks the
' connection by host type, loads the rows, fills the municipal list from an embedded XML resource,
' and applies display settings. IEL hosts also get Spanish or English texts, hidden amended
' controls and read-only lines. SaveData always runs ValidData first. Print and Save use SaveData,
' while Cancel and the Validating event go through CloseForm, which asks whether to save pending
' edits.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Microsoft.Win32
Imports GarmeVel.modUtilities
Imports System.Xml

Partial Public Class frm48030_rev0907
    Inherits System.Windows.Forms.UserControl

#Region "Class Variables"

    ''' <summary>
    ''' Used only by CloseForm, to test whether a bound row has changed.
    ''' </summary>
    Private Utilities As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Starts as True. Only the constructor branch for hosts that are neither ANNUAL nor PARENT
    ''' reads the UI culture, so the other hosts always show English messages.
    ''' </summary>
    Private ENGLanguage As Boolean = True

#End Region

#Region "Class Constructors"
    ''' <summary>
    ''' Inside this constructor, EntityID means the parameter, which is what LoadData receives.
    ''' Me.EntityID is taken from the return object instead.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal EntityID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The return arrives as Object. Each branch converts it to the typed return class for the
        ' host type, and the conversion throws at run time if the object is of another type.
        TaxReturn = theTaxReturn

        If MyHostType = ReturnType.ANNUAL Then
            Dim myAnnualReturn As GarmeVel.AnnualTaxReturn
            myAnnualReturn = theTaxReturn
            Connection = myAnnualReturn.FileConnection
            Me.EntityID = myAnnualReturn.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim myInfReturn As GarmeVel.InformativeTaxReturn
            myInfReturn = theTaxReturn
            Connection = myInfReturn.FileConnection
            Me.EntityID = myInfReturn.EntityID
        Else

            Dim myIELReturn As GarmeVel.IELTaxReturn
            myIELReturn = theTaxReturn
            Connection = myIELReturn.FileConnection
            Me.EntityID = myIELReturn.EntityID

            ' For example, a UI culture of "en-US" gives "en" and keeps English, while "es-ES"
            ' gives "es" and switches messages and headers to Spanish.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        End If

        ' Runs before the settings and IEL changes below. It fills the three tables, clears error
        ' marks, and sets the amended-date controls from the loaded checkbox.
        LoadData(EntityID)

        ' The municipal codes come from a resource string parsed as XML into tblMunicipalCodes.
        ' ResetBindings(False) refreshes the list's items without treating the schema as changed,
        ' so the combo box shows them.
        Me.DsClientData.tblMunicipalCodes.ReadXml(New XmlTextReader(New System.IO.StringReader(My.Resources.MunicipalCodes)))
        Me.TblMunicipalCodesBindingSource.ResetBindings(False)

        'Applying the settings to controls
        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor

        If MyHostType = ReturnType.IEL Then

            Me.CustomPanel3.Visible = False

            'Changes the text of the controls based on the language selected for IEL
            ChangeLanguage()

            Me.Label42.Visible = False
            Me.AmendedCheckBox.Visible = False
            Me.Label44.Visible = False
            Me.AmendedDateTextBox.Visible = False

            Me.F48030_C1_L01NumericTextBox.ReadOnly = True
            Me.F48030_C1_L02NumericTextBox.ReadOnly = True
            Me.F48030_C1_L03NumericTextBox.ReadOnly = True
            Me.F48030_C1_L04NumericTextBox.ReadOnly = True
            Me.F48030_C1_L05NumericTextBox.ReadOnly = True
            Me.F48030_C1_L06NumericTextBox.ReadOnly = True
            Me.F48030_C1_L07NumericTextBox.ReadOnly = True
            Me.F48030_C1_L08NumericTextBox.ReadOnly = True
            Me.F48030_C1_L09NumericTextBox.ReadOnly = True
            Me.F48030_C1_L10NumericTextBox.ReadOnly = True
            Me.F48030_C2_L01NumericTextBox.ReadOnly = True
            Me.F48030_C2_L02NumericTextBox.ReadOnly = True
            Me.F48030_C2_L03NumericTextBox.ReadOnly = True
            Me.F48030_C2_L05NumericTextBox.ReadOnly = True
            Me.F48030_C2_L06NumericTextBox.ReadOnly = True
            Me.F48030_C2_L07NumericTextBox.ReadOnly = True
            Me.F48030_C2_L08NumericTextBox.ReadOnly = True
            Me.F48030_C2_L09NumericTextBox.ReadOnly = True
            Me.F48030_C2_L10NumericTextBox.ReadOnly = True
        Else

            'Changes the header colors
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            ' Only non-IEL hosts get the header colors from the settings; IEL panels keep the
            ' colors they already have.
            Me.CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel3.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor

            'Changes the header colors
            Me.CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel3.HeadingForeColor = My.Settings.DefaultHeaderForeColor

        End If

        'Changes the font style in all the collapsable panels
        Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
        ' Header fonts apply to every host type.
        Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
        Me.CollapsablePanel3.HeadingFont = My.Settings.DefaultHeaderFont

        ' Recomputes the totals once all rows and settings are in place; the Load handler runs it
        ' again.
        ComputeForm()

    End Sub


#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' The binding is refreshed on Load rather than in the constructor, after the municipal list is
    ''' bound.
    ''' </summary>
    Private Sub frm48030_rev0907_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The municipal list is bound by now: show the company's municipality in it.
        Me.TblBasicInfoBindingSource.ResetCurrentItem()

        ComputeForm()

    End Sub

#End Region

#Region "Form Functions"

    ''' <summary>
    ''' Cancelling validation keeps focus in the panel whenever CloseForm refuses, that is, when the
    ''' user picks Cancel or a chosen save fails.
    ''' </summary>
    Private Sub frm48030_rev0907_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

        If Not Me.CloseForm Then
            e.Cancel = True
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Validates before creating the Printpdf. SaveData then writes the rows before the preview
        ' is requested.
        If Me.ValidData Then
            Dim MyPrintPdf = New Printpdf(TaxReturn)
            SaveData()
            MyPrintPdf.PrintOrSave(PDFAction.Preview, EntityID)
        Else
            MsgBox(GetTextLanguage("Verify the Exclamation signs.", "Verifique los signos de exclamación."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Disposes this panel by its Name from the return's container, but only after CloseForm
        ' allows it.
        If Not Me.CloseForm Then Exit Sub
        Dim mytabcontainer = MyTaxReturnContainer(TaxReturn)
        mytabcontainer.Controls(Me.Name).Dispose()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Only success is announced here. Validation and error messages come from SaveData itself.
        If Me.SaveData Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    ''' <summary>
    ''' EndEdit pushes each binding source's pending edit into its DataTable so the following Update
    ''' sees it. Tables are written in order: Part I, Part II, basic information. If a later Update
    ''' throws, the earlier tables stay written and the method returns False after the error handler
    ''' runs.
    ''' </summary>
    Private Function SaveData() As Boolean

        If Me.ValidData Then
            Try
                Me.tblF48030PartIBindingSource.EndEdit()
                Me.tblF48030PartITableAdapter.Update(Me.DsClientData.tblF48030PartI)
                Me.tblF48030PartIIBindingSource.EndEdit()
                Me.TblF48030PartIITableAdapter.Update(Me.DsClientData.tblF48030PartII)
                Me.TblBasicInfoBindingSource.EndEdit()
                Me.TblBasicInfoTableAdapter.Update(Me.DsClientData.tblBasicInfo)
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

    'This function validates the fields in the data entry form
    Private Function ValidData() As Boolean
        ' Each check sets or clears its control's error mark, so a new run removes stale marks.
        ' errCount collects every failure and the result is True only when it stays zero.
        Dim errCount As Integer = 0, sError As String = ""

        ' Trimmed length must reach 5. For example, "Ind  " trims to "Ind", which has length 3 and
        ' fails.
        If Me.F48030TypeOfIndustryTextBox.Text.Trim.Length < 5 Then
            errCount += 1
            sError = GetTextLanguage("You must include the Type of Business.", "Debe incluir el tipo de negocio.")
        End If

        Me.CEGerror.SetError(Me.F48030TypeOfIndustryTextBox, sError)

        sError = ""

        If String.IsNullOrEmpty(Me.CompanyPhysicalAddress1TextBox.Text) Then
            errCount += 1
            sError = GetTextLanguage("You must include the Address.", "Debe incluir la Dirección.")
        ElseIf Me.CompanyPhysicalAddress1TextBox.Text.Length < 4 Then
            sError = GetTextLanguage("Please include a minimum of 4 characters for the Payee Address.", "Debe incluir al menos 4 caracteres en la dirección.")
            errCount += 1
        End If

        Me.CEGerror.SetError(Me.CompanyPhysicalAddress1TextBox, sError)

        sError = ""

        If String.IsNullOrEmpty(Me.CompanyPostalCityTextBox.Text) Then
            errCount += 1
            sError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Trim(Me.CompanyPostalCityTextBox.Text).Length < 4 Then
            errCount += 1
            sError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If

        Me.CEGerror.SetError(Me.CompanyPostalCityTextBox, sError)

        sError = ""

        If String.IsNullOrEmpty(Me.CompanyPostalStateTextBox.Text) Then
            errCount += 1
            sError = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Trim(Me.CompanyPostalStateTextBox.Text).Length < 2 Then
            errCount += 1
            sError = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        End If

        Me.CEGerror.SetError(Me.CompanyPostalStateTextBox, sError)

        sError = ""

        ' Checked in order: empty, fewer than 5 characters after trimming, then the digit, pattern
        ' and length rules of ValidZipCode.
        If String.IsNullOrEmpty(Me.CompanyPostalZipMaskedTextBox.Text) Then
            errCount += 1
            sError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(Me.CompanyPostalZipMaskedTextBox.Text).Length < 5 Then
            errCount += 1
            sError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")

        ElseIf Not ValidZipCode(Me.CompanyPostalZipMaskedTextBox.Text) Then
            errCount += 1
            sError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If

        Me.CEGerror.SetError(Me.CompanyPostalZipMaskedTextBox, sError)

        sError = ""

        ' A SelectedValue of 0 means neither change-of-address option has been chosen.
        If Me.GroupBoxExt1.SelectedValue = 0 Then
            errCount += 1
            sError = GetTextLanguage("Please select if there was a change of address.", "Favor de seleccionar si hubo cambio de dirección.")
        End If

        Me.CEGerror.SetError(Me.GroupBoxExt1, sError)

        sError = ""

        If Me.CompanyIndustrialCodeTextBox.Text.Length = 0 Then
            errCount += 1
            sError = GetTextLanguage("Please include the industrial code.", "Favor de incluir el código industrial.")
        End If

        Me.CEGerror.SetError(Me.CompanyIndustrialCodeTextBox, sError)

        sError = ""

        ' CStr turns a Nothing SelectedValue into "", so an empty selection fails this test as
        ' well.
        If CStr(Me.CompanyMuninIDComboBox.SelectedValue) = "" Then
            errCount += 1
            sError = GetTextLanguage("Please include the municipal code.", "Favor de incluir el código municipal.")
        End If

        Me.CEGerror.SetError(Me.CompanyMuninIDComboBox, sError)

        sError = ""

        ' Each pair of totals must match. The error mark goes on the second box of the pair.
        If Me.F48030_C1_TotalNumericTextBox.Value <> Me.TaxPaidTotalNumericTextBox.Value Then
            errCount += 1
            sError = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If

        Me.CEGerror.SetError(Me.TaxPaidTotalNumericTextBox, sError)

        sError = ""

        If Me.F48030_C2_TotalNumericTextBox.Value <> Me.TaxWithTotalNumericTextBox.Value Then
            errCount += 1
            sError = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If

        Me.CEGerror.SetError(Me.TaxWithTotalNumericTextBox, sError)

        sError = ""

        If Me.F48030_C5_TotalNumericTextBox.Value <> Me.TaxDepTotalNumericTextBox.Value Then
            errCount += 1
            sError = GetTextLanguage("The total of Part 1 must be the same as Part 2.", "El total en la Parte 1 debe ser igual al de la Parte 2.")
        End If

        Me.CEGerror.SetError(Me.TaxDepTotalNumericTextBox, sError)

        sError = ""

        If errCount > 0 Then Return False

        Return True

    End Function

    'This function gets the text language for the exclamation signs
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String

        ' The choice rests only on ENGLanguage as set in the constructor.
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If

    End Function

    ''' <summary>
    ''' Every character must pass IsNumeric. Mid is 1-based, so np runs from 1 to Length. Then a
    ''' list of repeated-digit and sequential values is rejected, and the length must be 5 or 9. For
    ''' example, "00901" passes, "1234" fails the length test, and "12345-6789" fails at the "-".
    ''' </summary>
    Private Function ValidZipCode(ByVal Zip As String) As Boolean

        ' An empty string skips the loop, matches no Case, and fails the length test, so the
        ' result is False.
        Dim L As Integer = Zip.Length

        For np As Integer = 1 To L
            If Not IsNumeric(Mid(Zip, np, 1)) Then Return False
        Next
        Select Case Zip
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False
        End Select

        If Zip.Trim.Length <> 5 And Zip.Trim.Length <> 9 Then Return False
        Return True

    End Function

    ''' <summary>
    ''' Called at the start of LoadData, so marks from earlier entry do not show on freshly loaded
    ''' rows.
    ''' </summary>
    Private Sub ClearErrors()

        Me.CEGerror.SetError(Me.CompanyPhysicalAddress1TextBox, "")
        Me.CEGerror.SetError(Me.CompanyPostalCityTextBox, "")
        Me.CEGerror.SetError(Me.CompanyPostalStateTextBox, "")
        Me.CEGerror.SetError(Me.CompanyPostalZipMaskedTextBox, "")
        Me.CEGerror.SetError(Me.GroupBoxExt1, "")
        Me.CEGerror.SetError(Me.CompanyIndustrialCodeTextBox, "")
        Me.CEGerror.SetError(Me.CompanyMuninIDComboBox, "")

    End Sub

    'This function changes the text of the controls based on the language selected for IEL
    Private Sub ChangeLanguage()
        ' The English branch changes nothing, so the panels keep the header texts they already
        ' have.
        If ENGLanguage = True Then

        Else
            Me.CollapsablePanel1.HeaderText = "Información Básica"
            Me.CollapsablePanel2.HeaderText = "Parte 1"
            Me.CollapsablePanel3.HeaderText = "Parte 2 - Relación de Depósitos y Contribución Retenida"
        End If
    End Sub

    ''' <summary>
    ''' Any exception while filling is reported through MyErrorHandler and ends the load, leaving
    ''' the remaining tables unfilled.
    ''' </summary>
    Private Sub LoadData(ByVal EntityID As Integer)

        Try

            Me.ClearErrors()

            ' Each adapter is pointed at the host return's connection before Fill, so all three
            ' tables read from the same source.
            Me.tblF48030PartITableAdapter.Connection = Connection
            Me.tblF48030PartITableAdapter.Fill(Me.DsClientData.tblF48030PartI, CInt(EntityID))

            Me.TblF48030PartIITableAdapter.Connection = Connection
            ' Part II's Fill takes the id as Short. CShort throws OverflowException for an id
            ' above 32767, and the Catch reports it.
            Me.TblF48030PartIITableAdapter.Fill(Me.DsClientData.tblF48030PartII, CShort(EntityID))

            Me.TblBasicInfoTableAdapter.Connection = Connection
            Me.TblBasicInfoTableAdapter.Fill(Me.DsClientData.tblBasicInfo, CInt(EntityID))

            ' The header carries the current tax year, for example "Form 480.30 for Year "
            ' followed by that year.
            Me.HeaderTextLabel.Text = "Form 480.30 for Year " & MyCurrentTaxYear

            ' The amended date is editable, and its button shown, only when the loaded row is
            ' marked amended. Otherwise the date text is cleared.
            If Me.AmendedCheckBox.Checked = True Then
                Me.AmendedDateTextBox.ReadOnly = False
                Me.btnAmendedDate.Visible = True
            Else
                Me.AmendedDateTextBox.ReadOnly = True
                Me.btnAmendedDate.Visible = False
                Me.AmendedDateTextBox.Text = ""
            End If

        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False to keep the panel open and True to let it close. Both Validating and Cancel
    ''' rely on this.
    ''' </summary>
    Function CloseForm() As Boolean

        Dim drv1 As DataRowView = Me.tblF48030PartIBindingSource.Current
        Dim drv2 As DataRowView = Me.tblF48030PartIIBindingSource.Current
        Dim drv3 As DataRowView = Me.TblBasicInfoBindingSource.Current

        ' With no 480.30 row loaded for this entity (or a load that failed), Current is Nothing
        ' and there is nothing to save, so the panel may close.
        If drv1 Is Nothing OrElse drv2 Is Nothing Then Return True

        ' Mono validates this panel before the box being edited (the host closing it): that box's
        ' edit is written to its row and computed first, as its own Validated would have done.
        ' .NET keeps the bound rows in edit; Mono writes to them outside an edit, so once the user
        ' has worked in the panel they are put in edit for the check below. (Mono also validates
        ' the panel while its window opens, before anything in it has focus: that asks nothing.)
        If Me.ActiveControl IsNot Nothing Then
            If Me.ActiveControl.DataBindings.Count > 0 Then
                Me.ActiveControl.DataBindings(0).WriteValue()
                ComputeForm()
            End If
            drv1.BeginEdit() : drv2.BeginEdit()
        End If

        If Utilities.DataRowChanged(drv1.Row) Or Utilities.DataRowChanged(drv2.Row) Or Utilities.DataRowChanged(drv3.Row) Then
            If drv1.IsNew Or drv1.IsEdit Or drv2.IsNew Or drv2.IsEdit Then

                ' Yes closes only if SaveData succeeds, and Cancel keeps the panel open.
                Select Case MsgBox("Do you wish to save changes made?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton1, My.Settings.MsgBoxTitle)

                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If Not SaveData() Then Return False
                    Case MsgBoxResult.No
                        ' Answering No discards the pending edits on both parts and the basic
                        ' information before the panel closes.
                        Me.tblF48030PartIBindingSource.CancelEdit()
                        Me.tblF48030PartIIBindingSource.CancelEdit()
                        Me.TblBasicInfoBindingSource.CancelEdit()
                End Select

            End If
        End If

        ' Reached after a successful save or discard, or when nothing needed asking.
        Return True
    End Function

#End Region

End Class
