Imports System.Data.SqlClient

''' <summary>
''' Serves as the login dialog for opening an employer's data file. On Enter, it checks that the ID
''' is nine numeric characters and that the PIN is not empty, and marks each bad field through the
''' error provider. Only when both checks pass does it open the connection, read the first
''' basic-info row, and compare the stored ID and access code with what was entered. A match records
''' the form type and last-opened ID, calls WriteDLLInfo and returns OK; otherwise it shows a
''' message and returns Cancel.
''' </summary>
Public Class frmLogin_Open

    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click

        Dim strErrString As String = ""

        Dim intErrCount As Integer = 0
        Dim strConnect As String

        strErrString = ""

        intErrCount = 0

        ' For example, "12345678" fails on length and "12-345678" fails the numeric test.
        If txtSSN.Text.Length <> 9 Or IsNumeric(txtSSN.Text) = False Then
            strErrString = GetTextLanguage("In order to open a data file you must enter a valid employer ID number.", "Para poder abrir el archivo de datos tiene que entrar un número de identificación patronal válido.")
            intErrCount = intErrCount + 1
        End If

        ' An empty string clears any earlier marker, so strErrString is reset before the next
        ' field reuses it.
        Me.VALRENOError.SetError(txtSSN, strErrString)

        strErrString = ""

        ' The PIN is upper-cased before both the empty check and the comparison, so an access code
        ' stored in lower case never matches.
        txtPIN.Text = txtPIN.Text.ToUpper()

        If txtPIN.Text.Length = 0 Then
            strErrString = GetTextLanguage("In order to open a data file you must enter a PIN number.", "Para poder abrir el archivo de datos tiene que entrar un número de PIN.")
            intErrCount = intErrCount + 1
        End If

        Me.VALRENOError.SetError(txtPIN, strErrString)

        strErrString = ""

        ' When a check fails, DialogResult is left unset and the dialog stays open for correction.
        If intErrCount = 0 Then
            ' The file of the EIN entered, or when there is none the last one opened (whose EIN then fails the check).
            strConnect = GetConnectionString(AppInfo.DataPath & "\" & IIf(IO.File.Exists(AppInfo.DataPath & "\" & txtSSN.Text & FileExtension), txtSSN.Text, AppInfo.LastOpen) & FileExtension)
            InitializeConnection(strConnect)

            Dim da As dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
            Dim dt As New dsEntityInfo.tblBasicInfoDataTable
            da = New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
            da.Connection = Conn
            da.Fill(dt)

            ' Only row 0 is compared, and an empty table counts as an access failure.
            If dt.Rows.Count = 0 Then
                MsgBox(GetTextLanguage("There has been an error accesing this company information.", "Hubo un error tratando de accesar los datos de esta compañía."))
                Me.DialogResult = DialogResult.Cancel
            Else
                Dim dr As dsEntityInfo.tblBasicInfoRow = dt(0)

                If dr.CompanyIDNumber = txtSSN.Text And _
                dr.AccessCode = txtPIN.Text Then
                    AppInfo.FormType = dr.FormType
                    AppInfo.LastOpen = txtSSN.Text
                    WriteDLLInfo()
                    Me.DialogResult = DialogResult.OK
                Else
                    MsgBox(GetTextLanguage("YOU CANNOT OPEN THIS DATA FILE!  " & vbCrLf & _
                                           "You entered an Employer ID and/or PIN that are not correct.", _
"¡ACCESO DENEGADO A ESTE ARCHIVO!  " & vbCrLf & _
"El número patronal y/o el PIN entrados no son los correctos."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))

                    Me.DialogResult = DialogResult.Cancel
                End If

            End If
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Closing this way leaves UserAuth false.
        UserAuth = False
        Me.Close()

    End Sub

    Private Sub frmLogin_Open_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        UserAuth = False

        Me.VALRENOToolTip.SetToolTip(Me.txtPIN, GetTextLanguage("Case sensitive.", "Sensitivo al tamaño de letra."))
        Me.txtSSN.Text = AppInfo.LastOpen

    End Sub
End Class
