''' <summary>
''' A Windows Forms control for editing a single basic-information row of the entity data set. The
''' constructor binds the supplied table to TblBasicInfoBindingSource. The Load handler fills the
''' employer and preparer code lists and then calls LoadForm, which turns the stored
''' type-of-business code and closing flag into radio-button choices. ValidInformation runs every
''' field check, marks each failing control on VALRENOError, and writes the radio choices back into
''' the current row only when no check failed. LoadForm and ValidInformation both act on the binding
''' source's current row, so that row must exist when either is called.
''' </summary>
Public Class ctrlBasicInfoNew

    Public Sub New(ByVal BasicInfo As dsEntityInfo.tblBasicInfoDataTable)

        InitializeComponent()
        ' The designer's field bindings read through this binding source, so the table must be
        ' assigned before the control loads.
        Me.TblBasicInfoBindingSource.DataSource = BasicInfo

    End Sub

    Public Sub LoadForm()

        Dim RowBasicInfo As dsEntityInfo.tblBasicInfoRow
        ' The binding source must have a current row; with an empty table, Current is Nothing and
        ' reading Row fails.
        RowBasicInfo = CType(TblBasicInfoBindingSource.Current, DataRowView).Row


        ' Codes 1 to 6 each check one button, and ValidInformation uses the same numbers in
        ' reverse. Any other value leaves every type button unchecked.
        Select Case RowBasicInfo.CompanyTypeofBusiness

            Case 1
                rb1Indiv.Checked = True

            Case 2
                rb2Others.Checked = True

            Case 3
                rb3Corp.Checked = True

            Case 4
                rb4Society.Checked = True

            Case 5
                rb5Sucesion.Checked = True

            Case 6
                rb6Government.Checked = True


        End Select

        If RowBasicInfo.ClosingBussInd = True Then
            rbYes.Checked = True
        Else
            rbNo.Checked = True

        End If

        ' This test runs after the Select Case, so for this one ID it overrides the stored type
        ' with government and locks the type box and PINSocSec. For any other ID the government
        ' option is hidden, even when the stored code is 6.
        If CompanyIDNumber.Text = "660433481" Then
            rb6Government.Checked = True
            CompanyTypeBox.Enabled = False
            PINSocSec.Enabled = False
        Else
            rb6Government.Visible = False

        End If


    End Sub

    Private Sub ctrlBasicInfoNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each list starts with a blank-code prompt row, so an unselected list holds an empty
        ' value that the code validators can reject. Rows are appended each time Load runs.
        DsEntityInfo.EmployerCode.AddEmployerCodeRow("", GetTextLanguage("SELECT ITEM", "SELECCIONE UNO"))
        DsEntityInfo.EmployerCode.AddEmployerCodeRow("A", GetTextLanguage("AGRICULTURE", "AGRICULTURA"))
        DsEntityInfo.EmployerCode.AddEmployerCodeRow("H", GetTextLanguage("HOUSEHOLD", "DOMESTICO"))
        DsEntityInfo.EmployerCode.AddEmployerCodeRow("R", GetTextLanguage("ALL OTHERS", "CUALQUIER OTRO"))

        DsEntityInfo.PreparerCode.AddPreparerCodeRow("", GetTextLanguage("SELECT ITEM", "SELECCIONE UNO"))
        DsEntityInfo.PreparerCode.AddPreparerCodeRow("A", GetTextLanguage("ACCOUNTING FIRM", "CONTABLE"))
        DsEntityInfo.PreparerCode.AddPreparerCodeRow("L", GetTextLanguage("SELF-PREPARED", "PATRONO"))
        ' The lists are filled after their SelectedValue bindings: read the row's codes again.
        EmployerCodeTMP.DataBindings("SelectedValue").ReadValue()
        PreparerCodeTMP.DataBindings("SelectedValue").ReadValue()

        ' LoadForm runs last, after the code lists are filled and re-read.
        LoadForm()

    End Sub

    Public Function ValidInformation() As Boolean

        ' EndEdit pushes pending edits from the bound controls into the row before it is checked
        ' and written.
        Me.TblBasicInfoBindingSource.EndEdit()

        Dim myValidate As New ValidateInfo.BasicInfo
        Dim i_count As Integer
        Dim s_Error As String

        ' s_Error is cleared before every check, and SetError is always called afterwards. A field
        ' that now passes gets an empty message, which clears the error icon left by an earlier
        ' call.
        s_Error = ""
        If myValidate.ValidCompanyName(CompanyName.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyName, s_Error)


        s_Error = ""
        If myValidate.ValidAddress(CompanyAddress1.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyAddress1, s_Error)


        s_Error = ""
        If myValidate.ValidCity(CompanyCity.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyCity, s_Error)

        s_Error = ""
        If myValidate.ValidState(CompanyState.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyState, s_Error)


        s_Error = ""
        If myValidate.ValidZipCode(CompanyZipCode.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyZipCode, s_Error)


        s_Error = ""
        If myValidate.ValidPhoneNumber(CompanyPhone.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(CompanyPhone, s_Error)


        s_Error = ""
        If myValidate.ValidSpecialistNumber(SpecialistNumber.Text, s_Error, PreparerCodeTMP.SelectedValue) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(SpecialistNumber, s_Error)


        s_Error = ""
        If myValidate.ValidEmployerCode(EmployerCodeTMP.SelectedValue, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(EmployerCodeTMP, s_Error)


        s_Error = ""
        If myValidate.ValidPreparerCode(PreparerCodeTMP.SelectedValue, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(PreparerCodeTMP, s_Error)


        s_Error = ""
        If myValidate.ValidContactPerson(ContactPerson.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(ContactPerson, s_Error)


        s_Error = ""
        If myValidate.ValidPhoneNumber(Trim(ContactPhone.Text), s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(ContactPhone, s_Error)

        s_Error = ""
        If myValidate.ValidPINSocSec(PINSocSec.Text, s_Error) = False Then
            i_count += 1
        End If

        VALRENOError.SetError(PINSocSec, s_Error)

        s_Error = ""
        ' Choosing Yes here counts as a failure, so the method returns False and nothing is saved.
        ' This leaves the user free to pick the corporation option instead. Choosing No lets the
        ' individual type go through.
        If Me.rb1Indiv.Checked Then
            Select Case MsgBox(GetTextLanguage("If you are an Individual that has employee's (as an EMPLOYER) and you need to prepare the Withholding Statement (W2), please select the ""Corporation / Employer"" option. Please choose 'Corporation / Employer' by pressing ""YES"" or click ""NO"" if it doesn't apply to this Type of Taxpayer.", "Si usted es un Individuo que tiene empleados (PATRONO) y necesita  preparar el Comprobante de Retención (W2), seleccione la opción de: 'Corporación / Patrono'. Para seleccionar la opción 'Corporación / Patrono' oprima "" YES "", de lo contrario oprima "" NO ""."), MsgBoxStyle.YesNo + MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                Case MsgBoxResult.Yes
                    i_count += 1
            End Select
        End If

        ' The row is written only when every check passed, so a failed validation leaves the
        ' stored type and closing fields untouched.
        If i_count = 0 Then
            Dim RowBasicInfo As dsEntityInfo.tblBasicInfoRow

            RowBasicInfo = CType(TblBasicInfoBindingSource.Current, DataRowView).Row

            ' If no type button is checked, CompanyTypeofBusiness keeps its previous value.
            If rb1Indiv.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 1

            ElseIf rb2Others.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 2

            ElseIf rb3Corp.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 3

            ElseIf rb4Society.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 4

            ElseIf rb5Sucesion.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 5

            ElseIf rb6Government.Checked = True Then
                RowBasicInfo.CompanyTypeofBusiness = 6

            End If

            If rbYes.Checked = True Then
                ' The closing date is stored as month/day/year text with no leading zeros. When
                ' the closing flag is No, the date is cleared.
                RowBasicInfo.OperClosingDate = Format(OperClosingDateTMP.Value, "M/d/yyyy")
                RowBasicInfo.ClosingBussInd = True
            Else
                RowBasicInfo.OperClosingDate = Nothing
                RowBasicInfo.ClosingBussInd = False
            End If

            Return True

        Else
           Return False

        End If



    End Function

    ''' <summary>
    ''' Runs whenever rbYes changes, in either direction. Reading both buttons decides whether the
    ''' closing-date label and picker are shown.
    ''' </summary>
    Private Sub rbYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbYes.CheckedChanged

        If rbNo.Checked Then
            Me.lblOperClosingDate.Visible = False
            Me.OperClosingDateTMP.Visible = False

        ElseIf rbYes.checked Then
            Me.lblOperClosingDate.Visible = True
            Me.OperClosingDateTMP.Visible = True

        End If

    End Sub

End Class
