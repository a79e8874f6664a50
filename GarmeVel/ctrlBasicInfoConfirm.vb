' Shows one basic-info row, bound to the table passed to the constructor, as a read-only
' confirmation screen and lets the user pick which forms to produce. On load it disables the radio
' buttons that the row's form type or business type rules out. It also turns stored codes, phone
' numbers and ZIP into readable text, in the language GetTextLanguage picks from its English and
' Spanish arguments. ValidateInformation checks the radio choice through
' ValidateInfo.EntityInfoConfirm, shows any message beside the option group, and only when the
' choice is valid writes the CheckedForm number back into the row.
Imports PluginInterfaceIEL.FormType

Public Class ctrlBasicInfoConfirm

    Public Sub New(ByVal BasicInfo As dsEntityInfo.tblBasicInfoDataTable)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        TblBasicInfoBindingSource.DataSource = BasicInfo
    End Sub

    Private Sub ctrlBasicInfoConfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The binding source hands out DataRowView objects, so the typed row is reached through
        ' its Row property; this needs a current row in the bound table.
        Dim rowItem As dsEntityInfo.tblBasicInfoRow = CType(CType(TblBasicInfoBindingSource.Current, System.Data.DataRowView).Row, dsEntityInfo.tblBasicInfoRow)

        ' Only the button matching the stored form type stays enabled among W2, 480 and Both; any
        ' other form type leaves all three enabled.
        Select Case rowItem.FormType
            Case FormTypeEnum.W2
                rb480s.Enabled = False
                rbBoth.Enabled = False
            Case FormTypeEnum.F480 '480.6A / 480.7A 
                rbW2.Enabled = False
                rbBoth.Enabled = False
        End Select

        Select Case rowItem.CompanyTypeofBusiness
            Case 1 'Individual 
                txtCompanyType.Text = GetTextLanguage("Individual", "Individuo")
                ' Individuals also lose the W2 and Both choices, on top of what the form-type
                ' block disabled.
                rbW2.Enabled = False
                rbBoth.Enabled = False
            Case 2 'Otros
                txtCompanyType.Text = GetTextLanguage("Others", "Otros")
            Case 3
                txtCompanyType.Text = GetTextLanguage("Corporation / Employer", "Corporación / Patrono")
            Case 4
                txtCompanyType.Text = GetTextLanguage("Partnership", "Sociedad")
            Case 5
                txtCompanyType.Text = GetTextLanguage("Estate or Trust", "Sucesión o Fideicomiso")
            Case 6
                txtCompanyType.Text = GetTextLanguage("Government Agency", "Agencia Gubernamental")
        End Select

        Select Case rowItem.EmployerCode
            Case "A"
                EmployerCodeTMP.Text = GetTextLanguage("Agriculture", "Agricultura")
            Case "H"
                EmployerCodeTMP.Text = GetTextLanguage("Household", "Doméstico")
            Case "R"
                EmployerCodeTMP.Text = GetTextLanguage("All Others", "Cualquier Otro")
        End Select

        Select Case rowItem.PreparerCode
            Case "A"
                PreparerCodeTMP.Text = GetTextLanguage("Accounting Firm", "Contable")
            Case "L"
                PreparerCodeTMP.Text = GetTextLanguage("Self-Prepared", "Patrono")
        End Select


        ' A 10-digit number shows as (ddd) ddd-dddd, e.g. 7875551234 becomes (787) 555-1234; any
        ' other length is cut as ddd-dddd from its first seven characters.
        If rowItem.PhoneNumber.Length = 10 Then
            txtCompanyPhoneTMP.Text = "(" & rowItem.PhoneNumber.Substring(0, 3) & ") " & rowItem.PhoneNumber.Substring(3, 3) & "-" & rowItem.PhoneNumber.Substring(6, 4)
        Else
            txtCompanyPhoneTMP.Text = rowItem.PhoneNumber.Substring(0, 3) & "-" & rowItem.PhoneNumber.Substring(3, 4)
        End If

        If rowItem.ContactPhone.Length = 10 Then
            txtContactPhoneTMP.Text = "(" & rowItem.ContactPhone.Substring(0, 3) & ") " & rowItem.ContactPhone.Substring(3, 3) & "-" & rowItem.ContactPhone.Substring(6, 4)
        ElseIf rowItem.ContactPhone.Length >= 7 Then
            txtContactPhoneTMP.Text = rowItem.ContactPhone.Substring(0, 3) & "-" & rowItem.ContactPhone.Substring(3, 4)
        Else
            txtContactPhoneTMP.Text = rowItem.ContactPhone
        End If

        ' A nine-digit ZIP+4 gets a hyphen after five digits, e.g. 009011234 becomes 00901-1234.
        If rowItem.CompanyPostalZip.Length = 9 Then
            txtCompanyZipCodeTMP.Text = rowItem.CompanyPostalZip.Substring(0, 5) & "-" & rowItem.CompanyPostalZip.Substring(5, 4)
        Else
            txtCompanyZipCodeTMP.Text = rowItem.CompanyPostalZip
        End If
        
    End Sub

    Public Function ValidateInformation() As Boolean
        Dim objValidateInfo As New ValidateInfo.EntityInfoConfirm
        Dim iErrors As Integer = CheckedForm()
        Dim DisplayValidForm As Integer = 0

        'FormType 
        DisplayValidForm = 0
        Dim strError1 As String = ""
        If Not objValidateInfo.ValidChoosedForm(rbW2.Checked, rb480s.Checked, rbBoth.Checked, strError1) Then
            DisplayValidForm += 1
        End If
        ' The error is set on every call, even when the message is empty, so a message from an
        ' earlier failed attempt does not stay on screen.
        VALRENOError.SetError(optChooseForm, strError1)

        strError1 = ""
        If DisplayValidForm = 0 Then
          
            Dim rowItem As dsEntityInfo.tblBasicInfoRow = CType(CType(TblBasicInfoBindingSource.Current, System.Data.DataRowView).Row, dsEntityInfo.tblBasicInfoRow)
            ' The row's FormType is changed only after validation passes, so a rejected choice
            ' never reaches the data.
            rowItem.FormType = CheckedForm()

        End If

        Return IIf(DisplayValidForm = 0, True, False)
    End Function

    ''' <summary>
    ''' Maps W2, 480 and Both to 1, 2 and 3. With no type declared it returns Object, and when no
    ''' button is checked it returns Nothing.
    ''' </summary>
    Private Function CheckedForm()
        If rbW2.Checked Then
            Return 1
        ElseIf rb480s.Checked Then
            Return 2
        ElseIf rbBoth.Checked Then
            Return 3
        End If

    End Function

End Class
