''' <summary>
''' Login dialog that checks an employer ID and PIN against a remote service before the rest of the
''' program loads that employer's data. Enter validates the fields locally, then asks modRemoteData
''' whether the employer exists; on success it stores the ID and PIN in a one-row basic-info table
''' exposed through BasicInfo and returns DialogResult OK. An agency login must also complete the
''' agency-name dialog. Failures clear modUtilities.UserAuth and NewCompanyDS, which are shared with
''' the rest of the application.
''' </summary>
Public Class frmLogin_New

    Public ReadOnly Property BasicInfo() As dsEntityInfo.tblBasicInfoDataTable
        Get
            Return theBasicInfo
        End Get
    End Property
    ''' <summary>
    ''' Holds at most one row, added only after a successful remote check.
    ''' </summary>
    Private theBasicInfo As New dsEntityInfo.tblBasicInfoDataTable

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        Dim strTemp As String = ""
        Dim intErrors As Integer = 0
        Dim isAgency As Boolean
        Dim UnlockedFlag480 As Boolean
        Dim UnlockedFlagW2 As Boolean
        Dim CompanyDataSource As String

        strTemp = ""
        intErrors = 0
        ' The ID must be exactly nine characters that IsNumeric accepts; both tests are always
        ' evaluated because Or does not short-circuit.
        If txtSSN.Text.Length <> 9 Or IsNumeric(txtSSN.Text) = False Then
            strTemp = GetTextLanguage("In order to create a data file you must enter a valid employer ID number.", "Para poder crear el archivo de datos tiene que entrar un número de identificación patronal válido.")
            intErrors = intErrors + 1
        End If
        ' Passing an empty string clears any earlier error marker on the field.
        VALRENOError.SetError(txtSSN, strTemp)

        strTemp = ""
        ' The PIN is uppercased before it is checked, stored and sent to the service.
        txtPIN.Text = txtPIN.Text.ToUpper

        If txtPIN.Text.Length = 0 Then
            strTemp = GetTextLanguage("In order to create a data file you must enter a PIN number.", "Para poder crear el archivo de datos tiene que entrar un número de PIN.")
            intErrors = intErrors + 1
        End If

        VALRENOError.SetError(txtPIN, strTemp)

        strTemp = ""
        If txtPIN.Text.Trim.Length <> 5 Then
            strTemp = GetTextLanguage("The PIN must be of 5 characters.  Please enter again.", "El PIN debe ser de 5 caracteres. Favor de entrar nuevamente.")
            intErrors = intErrors + 1
        End If

        ' This replaces the message set above, so an empty PIN counts two errors but shows the
        ' five-character message. For example, with an empty PIN, intErrors becomes 2 and the
        ' marker reads "The PIN must be of 5 characters."
        VALRENOError.SetError(txtPIN, strTemp)

        If intErrors = 0 Then

            Me.Cursor = Cursors.WaitCursor

            CompanyDataSource = Nothing

            ' One fixed employer ID is flagged as an agency before the remote check, and isAgency
            ' is passed into CheckEmployerExistance.
            If txtSSN.Text = "660433481" Then
                isAgency = True
            End If

            Dim bi As dsEntityInfo.tblBasicInfoRow = Me.theBasicInfo.NewtblBasicInfoRow

            bi.EntityID = 1
            bi.CompanyTypeofBusiness = 0

            Dim theForm As GarmeVel.dlgAgencyName

            ' If the service is unreachable, no message is shown, authorization is cleared and the
            ' form closes without an OK result.
            If modRemoteData.IsServiceAvailable() Then
                If modRemoteData.CheckEmployerExistance(txtSSN.Text, txtPIN.Text, bi.CompanyName, bi.FormType, UnlockedFlagW2, UnlockedFlag480, isAgency, CompanyDataSource) Then

                    modUtilities.UserAuth = True

                    If isAgency = True Then

                        theForm = New GarmeVel.dlgAgencyName(CompanyDataSource)

                        ' Cancelling leaves the login form open with no row added, but UserAuth
                        ' has already been set to True.
                        If theForm.ShowDialog() = DialogResult.Cancel Then
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If

                    End If

                    bi.CompanyIDNumber = txtSSN.Text
                    bi.AccessCode = txtPIN.Text
                    Me.theBasicInfo.Rows.Add(bi)
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else
                    MsgBox(GetTextLanguage("The Employer you specified does not exists!!!", "El Patrono que usted indico no existe!!!"), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))

                    modUtilities.NewCompanyDS = Nothing
                    modUtilities.UserAuth = False
                End If

            Else
                modUtilities.NewCompanyDS = Nothing
                modUtilities.UserAuth = False
            End If

            Me.Cursor = Cursors.Default

            ' A modal form closed without a DialogResult reports Cancel, so callers see OK only on
            ' success.
            Me.Close()

        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Setting DialogResult on a modal dialog closes it and returns Cancel to the caller.
        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub frmLogin_New_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        VALRENOToolTip.SetToolTip(Me.txtPIN, GetTextLanguage("Case sensitive.", "Sensitivo al tamaño de letra."))
    End Sub
End Class
