' A data-entry control for one Form 480.5 summary row belonging to a tax return. The constructor
' takes the file connection and entity from the host's tax return, fills tblF4805 for the given
' form ID and applies the default styling. When the host is an IEL return it hides and locks many
' fields. The Load event then titles the header by the row's TypeOf480. Save, Print, Cancel and
' Validating all go through ValidateData, SaveData or CloseForm, which share the binding source's
' current row.
Imports VALRENO.Utilities

Public Class frm4805_rev0907
    Dim Utilities As New VALRENO.Utilities.Functions   'Instance of the VALRENO.Utilities library
    Dim theFormID As Integer
    ''' <summary>
    ''' Kept as Object so it can be handed unchanged to Printpdf and MyTaxReturnContainer, whatever
    ''' the host type is.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDb.OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Only the third constructor branch changes this, so ANNUAL and PARENT hosts always show
    ''' English text.
    ''' </summary>
    Dim ENGLanguage As Boolean = True


    Public Sub New(ByVal theTaxReturn As Object, ByVal FormID As Integer)
        InitializeComponent()

        TaxReturn = theTaxReturn

        ' Each branch assigns the Object to a concrete return type, so the object passed in must
        ' match the host type or the assignment throws at run time.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TR As AnnualTaxReturn = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim TR As InformativeTaxReturn = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        Else
            Dim TR As IELTaxReturn = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID

            ' The UI culture's language decides, so a regional one such as "en-US" keeps English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If

        ' Connection and ENGLanguage must already be set at this point, because LoadData uses
        ' both. theFormID is assigned only afterwards and is used later for printing.
        Call LoadData(FormID)
        theFormID = FormID


        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor

        If MyHostType = ReturnType.IEL Then
            CustomPanel3.Visible = False
        Else
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If
        Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont

    End Sub

    Private Sub frm4805_rev0907_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This assumes Fill loaded a row for the form ID. Load runs after the constructor, so a
        ' matching case here replaces any IEL header text LoadData set; a type not listed leaves
        ' that text as it is.
        Dim F4805Row As dsClientData.tblF4805Row = CType(Me.TblF4805BindingSource.Current, System.Data.DataRowView).Row
        Select Case F4805Row.TypeOf480
            Case DataLayer.FormType.F4806A
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.6A", "Form 480.5 - Resumen de la F480.6A")
            Case DataLayer.FormType.F4806B
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.6B", "Form 480.5 - Resumen de la F480.6B")
            Case DataLayer.FormType.F4806C
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.6C", "Form 480.5 - Resumen de la F480.6C")
            Case DataLayer.FormType.F4806D
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.6D", "Form 480.5 - Resumen de la F480.6D")
            Case DataLayer.FormType.F4807C
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.7C", "Form 480.5 - Resumen de la F480.7C")
            Case DataLayer.FormType.F4807D
                HeaderTextLabel.Text = GetTextLanguage("Form 480.5 - Summary of F480.7D", "Form 480.5 - Resumen de la F480.7D")

        End Select

    End Sub

    Private Function SaveData() As Boolean
        'Save data

        If ValidateData() Then
            Try
                ' EndEdit commits the bound controls' pending edit into the row first; without it,
                ' Update would not see the change still in progress.
                Me.TblF4805BindingSource.EndEdit()
                Me.TblF4805TableAdapter.Update(DsClientData.tblF4805)
                Return True
            Catch ex As Exception
                ' The exception goes to MyErrorHandler and the caller sees False, so CloseForm
                ' keeps the control open and Print does not preview.
                MyErrorHandler(ex)
                Return False
            End Try
        Else
            Return False
        End If

    End Function

    Private Function ValidateData() As Boolean
        Dim ctr As Integer = 0
        Dim strMessage As String = ""

        ' Checked requires a parseable date; for example, text that DateTime.TryParse rejects
        ' fails. Unchecked requires the box to be empty.
        If Me.F4805AmendedCheckBox.Checked Then
            Dim AmendedDate As DateTime = Nothing
            If Not DateTime.TryParse(AmendedDateTextBox.Text, AmendedDate) Then
                ctr = ctr + 1
                strMessage = "Please set a valid Amended Date."
            End If
        Else
            ' Length is converted to Boolean, so any non-zero length, even a single space, counts
            ' as a date that was provided.
            If Me.AmendedDateTextBox.Text.Length Then
                ctr = ctr + 1
                strMessage = "If is not amended do not provide any Amended Date"
            End If
        End If

        ' Only one message is possible here, and an empty one clears any error shown earlier on
        ' the text box.
        CEGerror.SetError(Me.AmendedDateTextBox, strMessage)
        strMessage = ""

        If ctr > 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' For example, with ENGLanguage False, ("Yes", "Sí") returns "Sí".
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String

        If ENGLanguage Then
            GetTextLanguage = parEnglishText
        Else
            GetTextLanguage = parSpanishText
        End If

    End Function

    Private Sub LoadData(ByVal FormID As Integer)

        Try
            Me.TblF4805TableAdapter.Connection = Connection
            Me.TblF4805TableAdapter.Fill(Me.DsClientData.tblF4805, FormID)
            ' This mirrors F4805AmendedCheckBox_CheckedChanged so the loaded row starts with the
            ' date controls in the matching state; unchecked also clears any stored amended date
            ' text.
            If F4805AmendedCheckBox.Checked Then
                AmendedDateTextBox.ReadOnly = False
                btnAmendedDate.Visible = True
            Else
                AmendedDateTextBox.ReadOnly = True
                btnAmendedDate.Visible = False
                AmendedDateTextBox.Text = ""
            End If
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

        ' IEL hosts make the three totals read-only and hide the duplicate, amended and signature
        ' fields.
        If MyHostType = ReturnType.IEL Then
            Label7.Visible = False
            F4805DuplicateCheckBox.Visible = False
            Me.F4805NumberOfDocumentsNumericTextBox.ReadOnly = True
            Me.F4805AmountWithheldNumericTextBox.ReadOnly = True
            Me.F4805TotalAmountPaidNumericTextBox.ReadOnly = True
            Label1.Visible = False
            F4805AmendedCheckBox.Visible = False
            TableLayoutPanel2.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            Label8.Visible = False
            F4805TitleTextBox.Visible = False
            F4805DateTextBox.Visible = False
            btnF4805Date.Visible = False
            If Not ENGLanguage Then
                HeaderTextLabel.Text = "480.5 - RESUMEN DE LAS DECLARACIONES INFORMATIVAS"
                CollapsablePanel1.HeaderText = "RESUMEN DE LAS DECLARACIONES INFORMATIVAS"
            End If
        End If

    End Sub

    Public Function CloseForm() As Boolean
        Dim drv As DataRowView = CType(Me.TblF4805BindingSource.Current, DataRowView)

        ' The prompt appears only when the utility reports a changed row and the view is new or
        ' still being edited; otherwise closing is allowed without asking.
        If Utilities.DataRowChanged(drv.Row) Then
            'The data has changed, so prompt to save it
            If drv.IsNew Or drv.IsEdit Then

                Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Quiere guardar los cambios?"), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, My.Settings.MsgBoxTitle)
                    ' Cancel and a failed save both return False, which keeps the control open
                    ' with its edits intact.
                    Case MsgBoxResult.Cancel
                        Return False
                    Case MsgBoxResult.Yes
                        If Not SaveData() Then Return False
                    Case MsgBoxResult.No
                        ' No discards the pending edit on the current row and still allows
                        ' closing.
                        Me.TblF4805BindingSource.CancelEdit()
                End Select

            End If
        End If


        Return True

    End Function


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If SaveData() Then
            Dim aPrint As New Printpdf(TaxReturn)
            aPrint.PrintOrSave(PDFAction.Preview, theFormID)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If CloseForm() Then
            'Remove the user control from the tax return grouping control.
            MyTaxReturnContainer(TaxReturn).Controls(Me.Name).Dispose()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If SaveData() Then
            MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If
    End Sub

    ''' <summary>
    ''' Cancelling keeps focus in this control until the
    ''' user saves, discards or cancels.
    ''' </summary>
    Private Sub frm4805_rev0907_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        ' CloseForm returns True when nothing changed, so leaving an unmodified control never
        ' prompts.
        If Not CloseForm() Then e.Cancel = True
    End Sub

    Private Sub btnF4805Date_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF4805Date.Click
        Dim aCalendar As New VALRENO.Utilities.Calendar(My.Settings.TaxYear)
        Me.F4805DateTextBox.Text = aCalendar.OpenCalendar(Me.F4805DateTextBox.Text, Nothing)
    End Sub

    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles MyBase.KeyDown
        ' Each key pressed on the control is replaced by whatever keystroke Utilities.KeyEvent
        ' returns for that key code.
        System.Windows.Forms.SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    Private Sub F4805AmendedCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4805AmendedCheckBox.CheckedChanged
        If F4805AmendedCheckBox.Checked Then
            AmendedDateTextBox.ReadOnly = False
            btnAmendedDate.Visible = True
        Else
            AmendedDateTextBox.ReadOnly = True
            btnAmendedDate.Visible = False
            AmendedDateTextBox.Text = ""
        End If
    End Sub

    Private Sub btnAmendedDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmendedDate.Click
        ' The amended-date calendar opens on the year after MyCurrentTaxYear, for example year N+1
        ' for tax year N. The form date uses My.Settings.TaxYear instead.
        Dim aCalendar As New VALRENO.Utilities.Calendar(MyCurrentTaxYear + 1)
        Me.AmendedDateTextBox.Text = aCalendar.OpenCalendar(Me.AmendedDateTextBox.Text, Nothing)
    End Sub

End Class
