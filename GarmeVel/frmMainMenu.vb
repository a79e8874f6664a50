' Runs the main menu of a tax-form program. On load it fills the per-form count labels from
' counting table adapters, shows or hides the W-2 and 480 panel groups from the stored FormType,
' and removes employees that no W-2 row references. Each form button checks the form's IsAvailable
' flag under PS, builds an IELTaxReturn on modUtilities.Conn, and docks the related control into
' the shared frmReturnContainer. The filing paths take the W-2 or W-2c text from PS and either
' write it to a chosen folder or split it into records for a web service, logging the reply in
' tblEFConfirmation. The count labels also act as state: several handlers parse them to decide
' whether to proceed, so SetAmounts must run before those checks.
Option Strict Off
Option Explicit On

Imports ETUtilities.ExtensionMethods
Imports PluginInterfaceIEL
Imports PluginInterfaceIEL.FormType

''' <summary>
''' The class keeps no state of its own except the two report file names. Everything else is read
''' fresh from modUtilities.Conn or from the label texts that SetAmounts writes, and Option Strict
''' Off lets database values flow into those texts through implicit conversion.
''' </summary>
Public Class frmMainMenu

    ''' <summary>
    ''' File name that ElectronicFiling_W2 writes into the folder the user picks. If a file with
    ''' this name already exists, it is deleted after the user confirms and before the new text is
    ''' written.
    ''' </summary>
    Private W2FileName As String = "W2REPORT.txt"
    ''' <summary>
    ''' File name used by ElectronicFiling_W2c. Because it differs from the W-2 name, both reports
    ''' can sit in one folder without the W-2c run replacing the W-2 file.
    ''' </summary>
    Private W2cFileName As String = "W2cREPORT.txt"

    ''' <summary>
    ''' The start-up steps run in this order: the count labels, then panel visibility from
    ''' tblBasicInfo, then the employee purge.
    ''' </summary>
    Private Sub frmMainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The designer text of lblVersion serves as the format pattern, with Major filling {0} and
        ' Minor filling {1}. For example, a text of "v{0}.{1}" with version 2.5 reads "v2.5".
        ' Build and revision numbers never appear.
        Me.lblVersion.Text = String.Format(lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        SetAmounts()
        ShowHidePanels()
        DeleteEmployeesNotInW2()

    End Sub

    ''' <summary>
    ''' The menu is hidden rather than closed, and frmBasicInfoEdit is shown as an MDI child of
    ''' Main. This handler does not make the menu visible again.
    ''' </summary>
    Private Sub Archivo_InfoCompania_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Archivo_InfoCompania.Click

        frmBasicInfoEdit.MdiParent = Main
        Me.Visible = False
        frmBasicInfoEdit.Show()


    End Sub

    ''' <summary>
    ''' Handles both btnClose and the Archivo_Cerrar menu item. The shared connection is closed
    ''' before the form closes, and Main.OpenMain runs last, after this form is gone.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, Archivo_Cerrar.Click
        modUtilities.CloseConnection()
        Me.Close()
        Main.OpenMain()
    End Sub

    ''' <summary>
    ''' Replaces the stored company name with the one modRemoteData.GetCompanyName returns for this
    ''' company's ID number and access code. The method stops when no internet connection is
    ''' detected, when the returned name is blank, or when the user does not confirm.
    ''' </summary>
    Private Sub Archivo_UpdCompanyName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Archivo_UpdCompanyName.Click

        Dim dsCompanyInfo As New dsEntityInfo
        Dim dtaCompanyInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwCompanyInfo As dsEntityInfo.tblBasicInfoRow

        Dim strSQL, strName As String

        dtaCompanyInfo.Connection = modUtilities.Conn
        dtaCompanyInfo.Fill(dsCompanyInfo.tblBasicInfo)

        ' Reads the first tblBasicInfo row, which the code treats as the only settings row.
        ' Rows(0) throws if the table is empty.
        drwCompanyInfo = dsCompanyInfo.tblBasicInfo.Rows(0)
        If modRemoteData.CheckInternetConnection Then
            strName = modRemoteData.GetCompanyName(drwCompanyInfo.CompanyIDNumber, drwCompanyInfo.AccessCode)
        Else
            MsgBox(modUtilities.GetTextLanguage("No internet connection detected!", "No hubo conexión a internet!"), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If

        ' Trim$ followed by Len catches both an empty reply and one made only of spaces. For
        ' example, "   " gives length 0 and leaves the stored name untouched.
        If Len(Trim$(strName)) = 0 Then
            Exit Sub
        End If

        ' The Yes test is wrapped and compared with False, so any answer other than Yes exits
        ' without writing.
        If (MsgBox(modUtilities.GetTextLanguage("Are you sure you want to update the Company Name?", "¿Desea actualizar el nombre de la compañía?"), MsgBoxStyle.YesNo, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes) = False Then
            Exit Sub
        End If

        ' Single quotes are doubled so the name stays inside the SQL literal; for example, A'B
        ' becomes 'A''B'. The statement has no WHERE clause, so it rewrites CompanyName on every
        ' row of tblBasicInfo.
        strSQL = "UPDATE tblBasicInfo SET CompanyName='" & Replace(strName, "'", "''") & "'"
        modUtilities.ExecuteSQLStatement(strSQL)

        MsgBox(modUtilities.GetTextLanguage("Changes saved succesfully!!!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))

    End Sub

    ''' <summary>
    ''' Opens the manual PDF for the interface language: the English file when AppInfo.Language
    ''' equals modUtilities.EngLang, the Spanish one otherwise. Any exception while starting the
    ''' viewer is reported as a missing PDF reader. The function returns no value its caller uses.
    ''' </summary>
    Private Function OpenManual()
        Dim processStart As New Process
        Try
            ' Specify filename to open
            Dim strFilename As String
            If AppInfo.Language = modUtilities.EngLang Then
                strFilename = modUtilities.GetApplicationPath & "\Manuals\Manual_ENG.pdf"
            Else
                strFilename = modUtilities.GetApplicationPath & "\Manuals\Manual_ESP.pdf"
            End If
            ' Opens PDF in default PDF viewer

            processStart.StartInfo.FileName = strFilename
            ' As on the start screen: under Mono the manual is handed to the desktop's opener (xdg-open).
            If Environment.OSVersion.Platform = PlatformID.Unix Then processStart.StartInfo = New ProcessStartInfo("xdg-open", """" & strFilename.Replace("\", "/") & """")
            ' On Unix the path is passed with slashes in place of backslashes. For example, an
            ' application path of /opt/app yields "/opt/app/Manuals/Manual_ENG.pdf". On other
            ' platforms the PDF path itself is started and the operating system chooses the
            ' viewer.
            processStart.Start()

            ' Displays an error message in case of an unhandled exception.
        Catch exp As Exception
            MsgBox(modUtilities.GetTextLanguage("Please make sure you have installed a PDF reader to view the User Manual.", "Por favor asegurese de tener un lector de PDFs installado para poder ver el Manual del Usuario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        End Try
        ' Dispose runs after the Try whether or not Start failed. It releases the Process object
        ' but does not close the viewer it launched.
        processStart.Dispose()
    End Function

    ''' <summary>
    ''' Deletes every tblEmployees row whose EmployeeID has no matching F499R2W2EmployeeID in
    ''' tblF499R2W2, so an employee remains only while at least one W-2 row references it. Load
    ''' calls this each time the menu opens.
    ''' </summary>
    Private Sub DeleteEmployeesNotInW2()
        Dim strSQL As String
        strSQL = "DELETE FROM tblEmployees WHERE (EmployeeID NOT IN (SELECT F499R2W2EmployeeID FROM tblF499R2W2))"
        modUtilities.ExecuteSQLStatement(strSQL)
    End Sub

    ''' <summary>
    ''' Reads FormType from the stored tblBasicInfo row rather than from AppInfo. It makes all four
    ''' panels visible, then hides the pair that does not apply: W2 hides the two 480 panels, F480
    ''' hides the two W-2 panels, and any other value leaves all four showing. Resetting to visible
    ''' first lets a changed FormType bring back a pair that was hidden earlier.
    ''' </summary>
    Private Sub ShowHidePanels()
        Dim dsBasicInfo As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(dsBasicInfo.tblBasicInfo)

        drwBasicInfo = dsBasicInfo.tblBasicInfo.Rows(0)

        Me.Panel_480.Visible = True
        Me.Panel_EF480.Visible = True
        Me.Panel_W2.Visible = True
        Me.Panel_EFW2.Visible = True

        ' For example, a stored FormType of F480 leaves Panel_480 and Panel_EF480 showing and
        ' hides Panel_W2 and Panel_EFW2.
        Select Case drwBasicInfo.FormType
            Case FormTypeEnum.W2
                Me.Panel_480.Visible = False
                Me.Panel_EF480.Visible = False
            Case FormTypeEnum.F480
                Me.Panel_W2.Visible = False
                Me.Panel_EFW2.Visible = False
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Fills every count label. For each form kind the adapter is filled once with True and once
    ''' with False. The True result goes to the ...EF label, and the ...Total label gets the sum of
    ''' both; for example, 4 and 6 give a total of 10. A result with no rows counts as 0. Other
    ''' handlers parse these labels to decide whether to act, so this method must run before those
    ''' checks.
    ''' </summary>
    Sub SetAmounts()
        Dim ds As New dsEntityInfo
        Dim dtaW2FormsCount As New dsEntityInfoTableAdapters.tblW2FormsCountTableAdapter
        Dim dtaW2FormsCountNotEF As New dsEntityInfoTableAdapters.tblW2FormsCountTableAdapter

        Dim dta4806FormsCount As New dsEntityInfoTableAdapters.tblF4806CountTableAdapter
        Dim dta4807CFormsCount As New dsEntityInfoTableAdapters.tblF4807CCountTableAdapter
        Dim dta4807DFormsCount As New dsEntityInfoTableAdapters.tblF4807DCountTableAdapter

        Dim dtaW2cFormsCount As New dsEntityInfoTableAdapters.tblW2cFormsCountTableAdapter
        Dim dtaW2cFormsCountNotEF As New dsEntityInfoTableAdapters.tblW2cFormsCountTableAdapter

        ' intCount holds the False count for the 480 forms, because those have no separate label
        ' for it and the value is only needed for the total.
        Dim intTempCount, intCount As Integer

        '//Find count of W-2's
        dtaW2FormsCount.Connection = modUtilities.Conn
        dtaW2FormsCountNotEF.Connection = modUtilities.Conn

        ' Fill adds rows to the table. The row-count check protects the Rows(0) read, and a
        ' missing row shows as 0.
        dtaW2FormsCount.Fill(ds.tblW2FormsCount, True)
        If ds.tblW2FormsCount.Rows.Count = 0 Then
            lblW2EF.Text = 0
        Else
            lblW2EF.Text = ds.tblW2FormsCount.Rows(0)(0)
        End If

        ' The table must be cleared before the second Fill. Because Fill adds rows, without the
        ' Clear Rows(0) would still hold the True count and the False label would repeat it.
        ds.tblW2FormsCount.Clear()
        dtaW2FormsCountNotEF.Fill(ds.tblW2FormsCount, False)
        If ds.tblW2FormsCount.Rows.Count = 0 Then
            lblW2NotEF.Text = 0
        Else
            lblW2NotEF.Text = ds.tblW2FormsCount.Rows(0)(0)
        End If

        ' The total is computed from the label texts just written, so both labels must hold plain
        ' integers for Integer.Parse to succeed.
        lblW2Total.Text = Integer.Parse(lblW2NotEF.Text) + Integer.Parse(lblW2EF.Text)

        '//Find count of W-2c's
        dtaW2cFormsCount.Connection = modUtilities.Conn
        dtaW2cFormsCountNotEF.Connection = modUtilities.Conn

        ' The W-2c counts follow the same True/False pattern, using their own table so the W-2
        ' rows already read are not mixed in.
        dtaW2cFormsCount.Fill(ds.tblW2cFormsCount, True)
        If ds.tblW2cFormsCount.Rows.Count = 0 Then
            lblW2CEF.Text = 0
        Else
            lblW2CEF.Text = ds.tblW2cFormsCount.Rows(0)(0)
        End If

        ds.tblW2cFormsCount.Clear()
        dtaW2cFormsCountNotEF.Fill(ds.tblW2cFormsCount, False)
        If ds.tblW2cFormsCount.Rows.Count = 0 Then
            lblW2CNotEF.Text = 0
        Else
            lblW2CNotEF.Text = ds.tblW2cFormsCount.Rows(0)(0)
        End If

        lblW2CTotal.Text = Integer.Parse(lblW2CNotEF.Text) + Integer.Parse(lblW2CEF.Text)

        '//Find count of 4806A's
        intCount = 0
        ' ds.Clear empties every table in the dataset before the 480.6 counts start.
        ds.Clear()

        dta4806FormsCount.Connection = modUtilities.Conn
        ' The second argument selects the 480.6 kind: "2" feeds the A labels, "3" the B labels,
        ' "5" the C labels and "X" the D labels. The codes are passed to the adapter unchanged.
        dta4806FormsCount.Fill(ds.tblF4806Count, "2", True)
        If ds.tblF4806Count.Rows.Count > 0 Then
            lbl4806AEF.Text = ds.tblF4806Count.Rows(0)(0)
        Else
            lbl4806AEF.Text = 0
        End If

        ds.tblF4806Count.Clear()
        dta4806FormsCount.Fill(ds.tblF4806Count, "2", False)
        If ds.tblF4806Count.Rows.Count > 0 Then
            ' The False count is kept only in intCount and is added to the EF label's value to
            ' form the total.
            intCount = ds.tblF4806Count.Rows(0)(0)
        Else
            intCount = 0
        End If

        ' For example, 3 rows counted with True and 2 with False give lbl4806AEF "3" and
        ' lbl4806ATotal "5".
        lbl4806ATotal.Text = CStr(Integer.Parse(lbl4806AEF.Text) + intCount)

        '//Find count of 4806B's
        intCount = 0

        ' The adapter and its connection from the A counts are reused; only the code changes.
        dta4806FormsCount.Fill(ds.tblF4806Count, "3", True)
        If ds.tblF4806Count.Rows.Count > 0 Then
            lbl4806BEF.Text = ds.tblF4806Count.Rows(0)(0)
        Else
            lbl4806BEF.Text = 0
        End If

        ds.tblF4806Count.Clear()
        dta4806FormsCount.Fill(ds.tblF4806Count, "3", False)
        If ds.tblF4806Count.Rows.Count > 0 Then
            intCount = ds.tblF4806Count.Rows(0)(0)
        Else
            intCount = 0
        End If

        lbl4806BTotal.Text = CStr(Integer.Parse(lbl4806BEF.Text) + intCount)

        '//Find count of 4806C's
        intCount = 0

        dta4806FormsCount.Fill(ds.tblF4806Count, "5", True)
        If ds.tblF4806Count.Rows.Count > 0 Then
            lbl4806CEF.Text = ds.tblF4806Count.Rows(0)(0)
        Else
            lbl4806CEF.Text = 0
        End If

        ds.tblF4806Count.Clear()
        dta4806FormsCount.Fill(ds.tblF4806Count, "5", False)
        If ds.tblF4806Count.Rows.Count > 0 Then
            intCount = ds.tblF4806Count.Rows(0)(0)
        Else
            intCount = 0
        End If

        lbl4806CTotal.Text = Integer.Parse(lbl4806CEF.Text) + intCount

        '//Find count of 4806D"s
        intCount = 0

        dta4806FormsCount.Fill(ds.tblF4806Count, "X", True)
        If ds.tblF4806Count.Rows.Count > 0 Then
            lbl4806DEF.Text = ds.tblF4806Count.Rows(0)(0)
        Else
            lbl4806DEF.Text = 0
        End If

        ds.tblF4806Count.Clear()
        dta4806FormsCount.Fill(ds.tblF4806Count, "X", False)
        If ds.tblF4806Count.Rows.Count > 0 Then
            intCount = ds.tblF4806Count.Rows(0)(0)
        Else
            intCount = 0
        End If

        lbl4806DTotal.Text = Integer.Parse(lbl4806DEF.Text) + intCount

        '//Find count of 4807C's
        dta4807CFormsCount.Connection = modUtilities.Conn

        intCount = 0
        ds.Clear()
        ' The 4807C and 4807D adapters take no code, only the True/False argument. ds.Clear again
        ' empties all tables before each of them.
        dta4807CFormsCount.Fill(ds.tblF4807CCount, True)
        If ds.tblF4807CCount.Rows.Count > 0 Then
            lbl4807CEF.Text = ds.tblF4807CCount.Rows(0)(0)
        Else
            lbl4807CEF.Text = 0
        End If

        ds.tblF4807CCount.Clear()
        dta4807CFormsCount.Fill(ds.tblF4807CCount, False)
        If ds.tblF4807CCount.Rows.Count > 0 Then
            intCount = ds.tblF4807CCount.Rows(0)(0)
        Else
            intCount = 0
        End If

        lbl4807CTotal.Text = Integer.Parse(lbl4807CEF.Text) + intCount

        '//Find count of 4807D's
        dta4807DFormsCount.Connection = modUtilities.Conn

        intCount = 0
        ds.Clear()
        dta4807DFormsCount.Fill(ds.tblF4807DCount, True)
        If ds.tblF4807DCount.Rows.Count > 0 Then
            lbl4807DEF.Text = ds.tblF4807DCount.Rows(0)(0)
        Else
            lbl4807DEF.Text = 0
        End If

        ds.tblF4807DCount.Clear()
        dta4807DFormsCount.Fill(ds.tblF4807DCount, False)
        If ds.tblF4807DCount.Rows.Count > 0 Then
            intCount = ds.tblF4807DCount.Rows(0)(0)
        Else
            intCount = 0
        End If

        lbl4807DTotal.Text = Integer.Parse(lbl4807DEF.Text) + intCount
    End Sub

    ''' <summary>
    ''' Adds the other form family to the file: a W2 file gets F480 and an F480 file gets W2, both
    ''' through AddFormToFile. Any other AppInfo.FormType does nothing. The wait cursor is shown
    ''' around the call. Afterwards ShowHidePanels re-reads FormType from tblBasicInfo, so the
    ''' panels follow what is stored.
    ''' </summary>
    Private Sub Archivo_AddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Archivo_AddFile.Click

        cHourglass(True)

        Select Case AppInfo.FormType
            Case FormTypeEnum.W2
                AddFormToFile(FormTypeEnum.F480)
            Case FormTypeEnum.F480
                AddFormToFile(FormTypeEnum.W2)
            Case Else
        End Select


        cHourglass(False)

        ShowHidePanels()

    End Sub

    Private Sub HojaDeTrámite499R2W2PRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenReportMMTF_W2()
    End Sub

    Private Sub HojaDeTrámite4806X4807CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenReportMMTF_480s()
    End Sub

    Private Sub OpenReportMMTF_W2()


    End Sub

    Private Sub OpenReportMMTF_480s()


    End Sub

    ''' <summary>
    ''' When PS.F4806X is available, builds an IELTaxReturn of type F4806A on the shared connection,
    ''' gets the related control, and docks it to fill frmReturnContainer's side container. If the
    ''' control is Nothing, the container is shown empty.
    ''' </summary>
    Private Sub btn4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806A.Click
        If PS.F4806X.IsAvailable = True Then
            Dim ctrOpen As UserControl
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806A)

            ctrOpen = PS.F4806X.Instance.RelatedControl(tr)
            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.6A", "Forma 480.6A")
            ' Both containers are cleared first because frmReturnContainer is one shared form, and
            ' the previous form button may have left its control there.
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            If Not ctrOpen Is Nothing Then
                ctrOpen.Dock = DockStyle.Fill
                ctrOpen.BringToFront()
                frmReturnContainer.SideContainer.Controls.Add(ctrOpen)
            End If
            ' Setting Panel1Collapsed to False keeps the split container's first panel open. The
            ' R-3, 480.30 and 480.6B.1 buttons set it to True instead.
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            ' When the form is not available, nothing is opened and the user sees the reinstall
            ' message.
            CrystalErrorMesage()
        End If


        ' Show does not wait for the user, so this refresh reads the counts as they are when the
        ' editor opens.
        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Follows the same flow as btn4806A with the F4806B type. RelatedControl is called twice with
    ''' the same tr: once to set Dock to Fill and once to add the control.
    ''' </summary>
    Private Sub btn4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806B.Click
        If PS.F4806X.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806B)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.6B", "Forma 480.6B")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            PS.F4806X.Instance.RelatedControl(tr).Dock = DockStyle.Fill
            frmReturnContainer.SideContainer.Controls.Add(PS.F4806X.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If


        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Follows the same flow with the F4806C type and the 480.6C title.
    ''' </summary>
    Private Sub btn4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806C.Click

        If PS.F4806X.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806C)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.6C", "Forma 480.6C")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            PS.F4806X.Instance.RelatedControl(tr).Dock = DockStyle.Fill
            frmReturnContainer.SideContainer.Controls.Add(PS.F4806X.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If


        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Follows the same flow with the F4806D type and the 480.6D title.
    ''' </summary>
    Private Sub btn4806D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806D.Click

        If PS.F4806X.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806D)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.6D", "Forma 480.6D")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            PS.F4806X.Instance.RelatedControl(tr).Dock = DockStyle.Fill
            frmReturnContainer.SideContainer.Controls.Add(PS.F4806X.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If


        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Prepares the W-2 report file. It is refused while EFInternetOnly is True and CreatedIn511 is
    ''' False; for example, True/False is blocked, while True/True or False with either value
    ''' proceeds. After ElectronicFiling_W2 succeeds, EFInternetOnly is cleared on every
    ''' tblBasicInfo row, which removes this block for later runs. The counts are refreshed in every
    ''' case.
    ''' </summary>
    Private Sub btnEFSSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFSSA.Click

        Dim dsBasicInfo As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(dsBasicInfo.tblBasicInfo)

        drwBasicInfo = dsBasicInfo.tblBasicInfo.Rows(0)

        If drwBasicInfo.EFInternetOnly = True And Not drwBasicInfo.CreatedIn511 Then
            MsgBox(modUtilities.GetTextLanguage("To enable this option you must make the Electronic Filing via Internet first.", "Para utilizar la opción de disco usted debe radicar por Internet primero. Luego esta opción estará disponible."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        ElseIf ElectronicFiling_W2(drwBasicInfo) = False Then
            MsgBox(modUtilities.GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            Dim strSQL As String
            strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
            modUtilities.ExecuteSQLStatement(strSQL)

        End If

        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Sends the W-2 data over the web only when IsServiceAvailable returns True. On success it
    ''' clears EFInternetOnly again and prints the confirmation sheet. The counts are refreshed
    ''' either way.
    ''' </summary>
    Private Sub btnEFW2Internet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFW2Internet.Click
        If IsServiceAvailable() = True Then
            If ElectronicFiling_W2Web() = False Then
                MsgBox(modUtilities.GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                Dim strSQL As String
                strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
                modUtilities.ExecuteSQLStatement(strSQL)
                PrintEFConfirmation()
            End If
        End If
        Me.SetAmounts()
    End Sub

    ''' <summary>
    ''' Opens the 499 R-3 form with the first split panel collapsed. The title is fixed English
    ''' text, and the control is added without setting Dock.
    ''' </summary>
    Private Sub btnR3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR3.Click
        If PS.F499R3.IsAvailable = True Then
            Dim ctrControl As Control

            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F499R3)
            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = "Form 499 R-3"
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            ctrControl = PS.F499R3.Instance.RelatedControl(tr)
            frmReturnContainer.SideContainer.Controls.Add(ctrControl)
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = True
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If


        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Opens the W-2 editor through PS.W2. Unlike most form buttons, this handler does not refresh
    ''' the counts afterwards.
    ''' </summary>
    Private Sub btnW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW2.Click

        If PS.W2.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.W2)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 499 R-2/W-2PR", "Forma 499 R-2/W-2PR")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            frmReturnContainer.SideContainer.Controls.Add(PS.W2.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If

    End Sub

    ''' <summary>
    ''' Shows two notices, then applies the same gate and filing as btnEFSSA. Both handlers reach
    ''' ElectronicFiling_W2 under identical rules.
    ''' </summary>
    Private Sub btnEFW2Disc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFW2Disc.Click
        MsgBox(GetTextLanguage("Remember: The Department of the Treasury requires the electronic filing of the forms exclusively via Internet.", "Recuerde: El Departamento de Hacienda le requiere la radicación de los formularios por Internet unicamente."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        MsgBox(GetTextLanguage("If you've already make the Electronic Filing via Internet, is not necessary to create the Text File.", "La creación del Archivo de Texto no es necesaria si usted ya radicó la información por Internet."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))

        Dim dsBasicInfo As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(dsBasicInfo.tblBasicInfo)

        drwBasicInfo = dsBasicInfo.tblBasicInfo.Rows(0)

        If drwBasicInfo.EFInternetOnly = True And Not drwBasicInfo.CreatedIn511 Then
            MsgBox(GetTextLanguage("To enable this option you must make the Electronic Filing via Internet first.", "Para utilizar la opción de disco usted debe radicar por Internet primero. Luego esta opción estará disponible."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
        ElseIf ElectronicFiling_W2(drwBasicInfo) = False Then
            MsgBox(GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            Dim strSQL As String
            strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
            modUtilities.ExecuteSQLStatement(strSQL)

        End If

        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Builds the confirmation sheet. AppInfo.Language selects the English or Spanish report. Both
    ''' branches fill the forms and summaries tables from modUtilities.Conn into a new dsEFConfirm
    ''' and pass the dataset and report to PrintPDF.PrintEFConf; they differ only in the report
    ''' class.
    ''' </summary>
    Private Sub PrintEFConfirmation()

        If AppInfo.Language = modUtilities.EngLang Then
            Dim rptEF As New rptEFConfirmation
            Dim pdfEFConf As New PrintPDF
            Dim dsEFConfirm As New dsEFConfirm
            Dim dtaEFConfFormHeader As New dsEFConfirmTableAdapters.tblEFConfirmationFormsTableAdapter
            Dim dtaEFConfSumHeader As New dsEFConfirmTableAdapters.tblEFConfirmationSummariesTableAdapter

            dtaEFConfFormHeader.Connection = modUtilities.Conn
            dtaEFConfSumHeader.Connection = modUtilities.Conn

            dtaEFConfFormHeader.Fill(dsEFConfirm.tblEFConfirmationForms)
            dtaEFConfSumHeader.Fill(dsEFConfirm.tblEFConfirmationSummaries)

            pdfEFConf.PrintEFConf(dsEFConfirm, rptEF)
        Else

            Dim rptEF As New rptEFConfirmation_SPA
            Dim pdfEFConf As New PrintPDF
            Dim dsEFConfirm As New dsEFConfirm
            Dim dtaEFConfFormHeader As New dsEFConfirmTableAdapters.tblEFConfirmationFormsTableAdapter
            Dim dtaEFConfSumHeader As New dsEFConfirmTableAdapters.tblEFConfirmationSummariesTableAdapter

            dtaEFConfFormHeader.Connection = modUtilities.Conn
            dtaEFConfSumHeader.Connection = modUtilities.Conn

            dtaEFConfFormHeader.Fill(dsEFConfirm.tblEFConfirmationForms)
            dtaEFConfSumHeader.Fill(dsEFConfirm.tblEFConfirmationSummaries)

            pdfEFConf.PrintEFConf(dsEFConfirm, rptEF)
        End If

    End Sub

    ''' <summary>
    ''' Writes the W-2 electronic text to W2REPORT.txt in a folder the user picks, then marks the
    ''' W-2 rows as filed. It returns False if the data call throws or returns "False", if
    ''' PhysicalAddress1 is null or shorter than 3 characters after trimming, if no folder is given,
    ''' or if the user will not replace an existing file. True means the file was written and the
    ''' records were updated.
    ''' </summary>
    Private Function ElectronicFiling_W2(ByVal row As dsEntityInfo.tblBasicInfoRow) As Boolean
        Dim strData, strPath, strSQL As String
        Dim txtStream As System.IO.StreamWriter

        Dim strFile As String

        Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.W2)
        ' A plugin that throws cancels the file, as in the internet filing.
        Try
            strData = PS.W2.Instance.GetElectronicFileData(tr)
        Catch ex As Exception
            Return False
        End Try

        ' A refused or failed build is reported with the literal text "False", so that exact value
        ' is checked rather than an empty string.
        If strData = "False" Then
            Return False
        End If

        ' For example, an address of "  12 " trims to "12", which has length 2, so the method
        ' stops with the 499-R3 reminder. A null address stops with the same message.
        If Not row.IsPhysicalAddress1Null Then
            If row.PhysicalAddress1.Trim.Length < 3 Then
                MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                Return False
            End If
        Else
            MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        '//Select output path
        strPath = modUtilities.OpenFolderDialog()
        ' An empty path from OpenFolderDialog ends the run with False before any file is touched.
        If strPath.Length = 0 Then
            Return False
        End If

        strFile = strPath & "\" & W2FileName

        ' After a Yes, only W2REPORT.txt is removed from the folder. A failed delete is ignored,
        ' and the StreamWriter opened with append set to False overwrites the file anyway.
        If System.IO.File.Exists(strPath & "\" & W2FileName) = True Then
            '//First check if there are any file on that directory
            If MsgBox(modUtilities.GetTextLanguage(PayYear & " W-2 and Informative Returns Program has detected files on " & strPath & ". If you proceed all Files on " & strPath & " will be DELETED do you want to continue", "Programa W-2 e Informativas " & PayYear & " a detectados archivos en " & strPath & " si continua, estos archivos serán borrados. ¿Desea continuar?"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
                Return False
            Else
                Try
                    System.IO.File.Delete(strPath & "\" & W2FileName)
                Catch
                End Try
            End If
        End If

        ' Close flushes the whole text to disk. The writer is outside any Try, so an IO failure
        ' here reaches the caller as an exception instead of a False result.
        txtStream = New System.IO.StreamWriter(strFile, False)
        txtStream.Write(strData)
        txtStream.Close()

        '//Update Select Records
        strSQL = "UPDATE tblF499R2W2 SET EFiled=True, EFiledDate = Date(), EFiledTime = Time()"
        ' Every tblF499R2W2 row is flagged, not a selection of rows, and each is stamped with the
        ' database's current Date() and Time().
        modUtilities.ExecuteSQLStatement(strSQL)

        ' lblW2EF still holds the True count from the last SetAmounts, before this run. The True
        ' count is read again, and if it changed, every tblF499R3 row gets F499R3Amended = -1. For
        ' example, a label of 5 and a fresh count of 8 set the flag. A label of 0 skips this
        ' check, even if the count changes.
        If Integer.Parse(lblW2EF.Text) > 0 Then
            Dim ds As New dsEntityInfo
            Dim dta As New dsEntityInfoTableAdapters.tblW2FormsCountTableAdapter

            Dim intCurrentCount, intCountEF As Integer

            intCountEF = Integer.Parse(lblW2EF.Text)
            intCurrentCount = 0

            dta.Connection = modUtilities.Conn
            dta.Fill(ds.tblW2FormsCount, True)

            If ds.tblW2FormsCount.Rows.Count = 0 Then
                intCurrentCount = 0
            Else
                intCurrentCount = CInt(ds.tblW2FormsCount.Rows(0)(0))
            End If

            If intCountEF <> intCurrentCount Then
                strSQL = "UPDATE tblF499R3 SET F499R3Amended = -1"
                modUtilities.ExecuteSQLStatement(strSQL)
            End If
        End If

        MsgBox(modUtilities.GetTextLanguage("Electronic file creation was successful.", "La creación del archivo electrónico fue completada."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        ' The backup notice names the open data file: AppInfo.DataPath, a backslash,
        ' AppInfo.LastOpen and modUtilities.FileExtension.
        MsgBox(String.Format(modUtilities.GetTextLanguage("The Department of Treasury strongly recommends that you make a BACKUP of your {0} located in {1} for your personal records. If this file is lost, the Department of the Treasury will not be able to replace, find or provide you the same.", "El Departamento de Hacienda le recomienda que haga un RESGUARDO (BACKUP) de su {0} localizado en {1} para sus archivos personales. De perderlo el Departamento de Hacienda no podrá reemplazarlo o proveerlo."), modUtilities.FileExtension, AppInfo.DataPath & "\" & AppInfo.LastOpen & modUtilities.FileExtension), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        Return True
    End Function

    ''' <summary>
    ''' The W-2c counterpart of ElectronicFiling_W2 uses the same data, "False" and folder steps but
    ''' writes W2cREPORT.txt. It skips the address check and the amended-flag comparison, and builds
    ''' its IELTaxReturn with the W2 type before passing it to PS.W2c.Instance.
    ''' </summary>
    Private Function ElectronicFiling_W2c(ByVal row As dsEntityInfo.tblBasicInfoRow) As Boolean
        Dim strData, strPath, strSQL As String
        Dim txtStream As System.IO.StreamWriter

        Dim strFile As String

        Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.W2)
        ' A plugin that throws cancels the file, as in the internet filing.
        Try
            strData = PS.W2c.Instance.GetElectronicFileData(tr)
        Catch ex As Exception
            Return False
        End Try

        If strData = "False" Then
            Return False
        End If

        '//Select output path
        strPath = modUtilities.OpenFolderDialog()
        If strPath.Length = 0 Then
            Return False
        End If

        strFile = strPath & "\" & W2cFileName

        If System.IO.File.Exists(strPath & "\" & W2cFileName) = True Then
            '//First check if there are any file on that directory
            If MsgBox(modUtilities.GetTextLanguage(PayYear & " W-2 and Informative Returns Program has detected files on " & strPath & ". If you proceed all Files on " & strPath & " will be DELETED do you want to continue", "Programa W-2 e Informativas " & PayYear & " a detectados archivos en " & strPath & " si continua, estos archivos serán borrados. ¿Desea continuar?"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
                Return False
            Else
                Try
                    System.IO.File.Delete(strPath & "\" & W2cFileName)
                Catch
                End Try
            End If
        End If

        txtStream = New System.IO.StreamWriter(strFile, False)
        txtStream.Write(strData)
        txtStream.Close()

        '//Update Select Records
        strSQL = "UPDATE tblF499R2cW2c SET EFiled=True, EFiledDate = Date()"
        ' Every tblF499R2cW2c row is flagged as filed with the current date. Unlike the W-2
        ' update, no time is stored.
        modUtilities.ExecuteSQLStatement(strSQL)

        MsgBox(modUtilities.GetTextLanguage("Electronic file creation was successful.", "La creación del archivo electrónico fue completada."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        MsgBox(String.Format(modUtilities.GetTextLanguage("The Department of Treasury strongly recommends that you make a BACKUP of your {0} located in {1} for your personal records. If this file is lost, the Department of the Treasury will not be able to replace, find or provide you with a duplicate file.", "El Departamento de Hacienda le recomienda que haga un RESGUARDO (BACKUP) de su {0} localizado en {1} para sus archivos personales. De perderlo el Departamento de Hacienda no podrá reemplazarlo."), modUtilities.FileExtension, AppInfo.DataPath & "\" & AppInfo.LastOpen & modUtilities.FileExtension), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        Return True
    End Function

    ''' <summary>
    ''' Sends the W-2 data to the web service. It checks the data and asks for confirmation,
    ''' validates control numbers, and gets the text from PS.W2.Instance. Each line becomes a
    ''' numbered detail record, and one master entry is sent. The service's reply is written to
    ''' tblEFConfirmation. Every early exit after the status form opens closes it, and the method
    ''' returns True only after an OK reply has been stored.
    ''' </summary>
    Private Function ElectronicFiling_W2Web() As Boolean
        Dim frmStatus As New frmEFStatus
        Dim ds As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(ds.tblBasicInfo)
        drwBasicInfo = ds.tblBasicInfo.Rows(0)

        ' RecordCount with no filter counts the F499R2W2ID values in tblF499R2W2. If there are
        ' none, the method stops before any prompt.
        If RecordCount("F499R2W2ID", "tblF499R2W2", Nothing) = 0 Then
            MsgBox(modUtilities.GetTextLanguage("Please verify the W2 information.", "Favor de verificar la información de las W2."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        ' Two separate Yes/No prompts must both be answered Yes before anything is sent.
        If MsgBox(modUtilities.GetTextLanguage("Do you want to transfer the Information to Hacienda?", "¿Desea transmitir la información a Hacienda?"), MsgBoxStyle.YesNo, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
            Return False
        End If

        If MsgBox(modUtilities.GetTextLanguage("Are you sure you want to transfer the Information?", "¿Está seguro que desea transmitir la información?"), MsgBoxStyle.YesNo, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
            Return False
        End If

        If Not drwBasicInfo.IsPhysicalAddress1Null Then
            If drwBasicInfo.PhysicalAddress1.Trim.Length < 3 Then
                MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                Return False
            End If
        Else
            MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        ' The status form is made TopMost and refreshed at once, because the following work runs
        ' on the UI thread without returning to the message loop.
        frmStatus.Show()
        frmStatus.TopMost = True
        ' The progress bar is set up before the first check and advanced after validation, after
        ' the data call, after the records are built, after the connection check, after the send,
        ' and once more on success.
        frmStatus.SetProgressBar(3, 1, 1, 1)
        frmStatus.Refresh()

        ' If modRemoteData.ValidateControlNumbers returns False, the send is abandoned and the
        ' status form is closed.
        If Not modRemoteData.ValidateControlNumbers Then
            frmStatus.Close()
            Return False
        End If

        frmStatus.IncreaseProgressBar(1, 1)

        Dim tr As New IELTaxReturn(modUtilities.Conn, IELTaxReturn.SelectedFormTypeEnum.W2)
        Dim strData As String = Nothing

        Try
            strData = PS.W2.Instance.GetElectronicFileData(tr)

            ' The literal "False" reply and any exception from the data call both end the run with
            ' False. The only message shown is the caller's cancellation notice.
            If strData = "False" Then
                frmStatus.Close()
                Return False
            End If
        Catch ex As Exception
            frmStatus.Close()
            Return False
        End Try

        frmStatus.IncreaseProgressBar(1, 1)

        Dim srReader As New System.IO.StringReader(strData)
        Dim fileInfo As New WSIEL_2011.EFileInformation
        Dim filingMaster As New List(Of WSIEL_2011.EFileMaster)
        Dim masterFile As New WSIEL_2011.EFileMaster

        masterFile.FormType = WSIEL_2011.FormTypeEnum.W2
        fileInfo.CompanyIDNumber = drwBasicInfo.CompanyIDNumber
        fileInfo.CompanyName = drwBasicInfo.CompanyName
        fileInfo.EmployerPIN = drwBasicInfo.AccessCode
        ' The request carries the company ID, name and access code from tblBasicInfo, plus a key
        ' that modUtilities.GetWSKey derives from the ID and access code.
        fileInfo.WSKey = modUtilities.GetWSKey(drwBasicInfo.CompanyIDNumber, drwBasicInfo.AccessCode)

        Dim line As String
        Dim lnCount As Integer
        Dim filingDetail As New List(Of WSIEL_2011.EFileDetail)
        Dim detail As WSIEL_2011.EFileDetail
        Dim confirmation As WSIEL_2011.EFileConfirmation

        ' Each line of the text becomes one EFileDetail. Its type is the first two characters, its
        ' data is the line in braces, and its sequence number is the 1-based line index padded to
        ' ten digits. Every line needs at least two characters for Substring(0, 2). For example, a
        ' third line "RWabc" gives type "RW", data "{RWabc}" and sequence "0000000003".
        Do
            line = srReader.ReadLine()
            If line Is Nothing Then Exit Do
            lnCount += 1
            detail = New WSIEL_2011.EFileDetail
            detail.ElectronicFilingRecord = line.Substring(0, 2)
            ' Only lines of type "RW" are added to TotalRecords. Lines of other types are sent but
            ' not counted.
            If detail.ElectronicFilingRecord = "RW" Then masterFile.TotalRecords += 1
            detail.ElectronicFilingData = "{" & line & "}"
            detail.SequenceNumber = lnCount.ToString().PadLeft(10, "0"c)
            filingDetail.Add(detail)
        Loop

        srReader.Close()
        ' A single EFileMaster of form type W2 holds all the details, and the request contains
        ' only that one master.
        masterFile.FilingDetail = filingDetail.ToArray()
        filingMaster.Add(masterFile)
        fileInfo.FilingMaster = filingMaster.ToArray()
        frmStatus.IncreaseProgressBar(1, 1)

        Dim webService As New WSIEL_2011.WSIEL_2011
        ' Proxy settings are loaded for AppInfo.DataPath. When UseProxySettings is set, the stored
        ' proxy is used; otherwise the default from WebProxy.GetDefaultProxy is used.
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(modUtilities.AppInfo.DataPath)
        proxySettings.LoadSettings()

        If proxySettings.Info.UseProxySettings = True Then
            webService.Proxy = proxySettings.Info.GetWebProxyObject
        Else
            webService.Proxy = System.Net.WebProxy.GetDefaultProxy
        End If

        Try
            ' The service's connection check must answer exactly "HOLA". Any other reply stops the
            ' run before sending.
            If webService.CheckInternetConnection <> "HOLA" Then
                MsgBox(modUtilities.GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OkOnly, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                frmStatus.Close()
                Return False
            End If

            frmStatus.IncreaseProgressBar(2, 1)
            Dim eResponse As WSIEL_2011.EFileConfirmation() = webService.SendElectronicFile(fileInfo)
            frmStatus.IncreaseProgressBar(3, 1)

            ' Only the first confirmation in the response array is read. An empty array throws,
            ' and the Catch handles it.
            confirmation = eResponse(0)

            If confirmation.HasError = True Then
                MsgBox(confirmation.ErrorMessage)

                ' A failed send is still logged, with ConfirmationNumber "0000000", the returned
                ' form type with quotes doubled, the returned record total, status ERROR, and the
                ' processed date between # delimiters.
                Dim strHSQL As String = "INSERT INTO tblEFConfirmation(ConfirmationNumber,FormType,TotalRecords,ConfirmationStatus,ConfirmationDate) VALUES ('" & "0000000" & "','" & Replace(confirmation.FormType, "'", "''") & "'," & confirmation.TotalRecords & ",'ERROR',#" & confirmation.DateProcessed & "#)"
                modUtilities.ExecuteSQLStatement(strHSQL)

                frmStatus.Close()
                Return False
            Else
                Dim strFirstForm As String = "499R-3"
                ' Format pads the confirmation number to seven digits; for example, 4521 becomes
                ' "0004521". A second row with the same number records the 499R-3 form with a
                ' total of 1, so one successful W-2 send writes two OK rows.
                Dim strSQL As String = "INSERT INTO tblEFConfirmation(ConfirmationNumber,FormType,TotalRecords,ConfirmationStatus,ConfirmationDate) VALUES ('" & Format(confirmation.ConfirmationNumber, "0000000") & "','" & Replace(confirmation.FormType, "'", "''") & "'," & confirmation.TotalRecords & ",'" & "OK" & "',#" & confirmation.DateProcessed & "#)"
                modUtilities.ExecuteSQLStatement(strSQL)

                strSQL = "INSERT INTO tblEFConfirmation(ConfirmationNumber,FormType,TotalRecords,ConfirmationStatus,ConfirmationDate) VALUES ('" & Format(confirmation.ConfirmationNumber, "0000000") & "','" & strFirstForm & "'," & 1 & ",'" & "OK" & "',#" & confirmation.DateProcessed & "#)"
                modUtilities.ExecuteSQLStatement(strSQL)

                ' EFInternetOnly is cleared here, and the button handler clears it again after
                ' True returns.
                strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
                modUtilities.ExecuteSQLStatement(strSQL)

                frmStatus.IncreaseProgressBar(4, 1)
                MsgBox(modUtilities.GetTextLanguage("Transfer is completed.", "Transferencia completada."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                MsgBox(String.Format(modUtilities.GetTextLanguage("The Department of Treasury strongly recommends that you make a BACKUP of your {0} located in {1} for your personal records. If this file is lost, the Dept. of the Treasury will not be able to replace, find or provide you with a duplicate file.", "El Departamento de Hacienda le recomienda que haga un RESGUARDO (BACKUP) de su {0} localizado en {1} para sus archivos personales. De perderlo, el Departamento de Hacienda no lo podrá reemplazar o proveerle un duplicado."), modUtilities.FileExtension, AppInfo.DataPath & "\" & AppInfo.LastOpen & modUtilities.FileExtension), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                frmStatus.Close()

                ' Runs the same amended check as ElectronicFiling_W2. It reuses ds, whose
                ' tblW2FormsCount is still empty, so Fill adds one fresh row. If there is no row,
                ' intCurrentCount stays 0.
                If Integer.Parse(lblW2EF.Text) > 0 Then
                    Dim dta As New dsEntityInfoTableAdapters.tblW2FormsCountTableAdapter

                    Dim intCurrentCount, intCountEF As Integer

                    intCountEF = Integer.Parse(lblW2EF.Text)
                    intCurrentCount = 0

                    dta.Connection = modUtilities.Conn
                    dta.Fill(ds.tblW2FormsCount, True)

                    If ds.tblW2FormsCount.Rows.Count <> 0 Then
                        intCurrentCount = CInt(ds.tblW2FormsCount.Rows(0)(0))
                    End If

                    If intCountEF <> intCurrentCount Then
                        strSQL = "UPDATE tblF499R3 SET F499R3Amended = -1"
                        modUtilities.ExecuteSQLStatement(strSQL)
                    End If
                End If

                Return True
            End If
        Catch ex As Exception
            ' Any exception from the connection check, the send or the SQL inserts is shown with
            ' its message, and the method returns False. Inserts that ran before the failure stay
            ' in place.
            MsgBox(ex.Message)
            frmStatus.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The W-2c counterpart of ElectronicFiling_W2Web uses the same checks, prompts, proxy and
    ''' send. It takes its data from PS.W2c.Instance and uses the W2c form type for the master. It
    ''' writes only one confirmation row on success and runs no amended check.
    ''' </summary>
    Private Function ElectronicFiling_W2cWeb() As Boolean
        Dim frmStatus As New frmEFStatus
        Dim ds As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(ds.tblBasicInfo)
        drwBasicInfo = ds.tblBasicInfo.Rows(0)

        ' If tblF499R2cW2c has no rows, the method stops before any prompt.
        If RecordCount("F499R2cW2cID", "tblF499R2cW2c", Nothing) = 0 Then
            MsgBox(modUtilities.GetTextLanguage("Please verify the W2c information.", "Favor de verificar la información de las W2c."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        If MsgBox(modUtilities.GetTextLanguage("Do you want to send the Information to Hacienda?", "¿Desea transmitir la información a Hacienda?"), MsgBoxStyle.YesNo, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
            Return False
        End If

        If MsgBox(modUtilities.GetTextLanguage("Are you sure you want to send the Information?", "¿Está seguro que desea transmitir la información?"), MsgBoxStyle.YesNo, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
            Return False
        End If

        If Not drwBasicInfo.IsPhysicalAddress1Null Then
            If drwBasicInfo.PhysicalAddress1.Trim.Length < 3 Then
                MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                Return False
            End If
        Else
            MsgBox(modUtilities.GetTextLanguage("Please make sure that form 499-R3 has been completed and reviewed before the electronic filing.", "Favor de asegurarse de que haya completado y revisado el formulario 499-R3 antes de radicar electrónicamente."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        frmStatus.Show()
        frmStatus.TopMost = True
        frmStatus.SetProgressBar(3, 1, 1, 1)
        frmStatus.Refresh()

        If Not modRemoteData.ValidateControlNumbers Then
            frmStatus.Close()
            Return False
        End If

        frmStatus.IncreaseProgressBar(1, 1)

        Dim tr As New IELTaxReturn(modUtilities.Conn, IELTaxReturn.SelectedFormTypeEnum.W2)
        Dim strData As String = Nothing

        Try
            strData = PS.W2c.Instance.GetElectronicFileData(tr)

            If strData = "False" Then
                frmStatus.Close()
                Return False
            End If
        Catch ex As Exception
            frmStatus.Close()
            Return False
        End Try

        frmStatus.IncreaseProgressBar(1, 1)

        Dim srReader As New System.IO.StringReader(strData)
        Dim fileInfo As New WSIEL_2011.EFileInformation
        Dim filingMaster As New List(Of WSIEL_2011.EFileMaster)
        Dim masterFile As New WSIEL_2011.EFileMaster

        masterFile.FormType = WSIEL_2011.FormTypeEnum.W2c
        fileInfo.CompanyIDNumber = drwBasicInfo.CompanyIDNumber
        fileInfo.CompanyName = drwBasicInfo.CompanyName
        fileInfo.EmployerPIN = drwBasicInfo.AccessCode
        fileInfo.WSKey = modUtilities.GetWSKey(drwBasicInfo.CompanyIDNumber, drwBasicInfo.AccessCode)

        Dim line As String
        Dim lnCount As Integer
        Dim filingDetail As New List(Of WSIEL_2011.EFileDetail)
        Dim detail As WSIEL_2011.EFileDetail
        Dim confirmation As WSIEL_2011.EFileConfirmation

        Do
            line = srReader.ReadLine()
            If line Is Nothing Then Exit Do
            lnCount += 1
            detail = New WSIEL_2011.EFileDetail
            detail.ElectronicFilingRecord = line.Substring(0, 2)
            ' For W-2c, lines of type "E0" are the ones counted. For example, three "E0" lines
            ' among ten set TotalRecords to 3, while all ten are sent.
            If detail.ElectronicFilingRecord = "E0" Then masterFile.TotalRecords += 1
            detail.ElectronicFilingData = "{" & line & "}"
            detail.SequenceNumber = lnCount.ToString().PadLeft(10, "0"c)
            filingDetail.Add(detail)
        Loop

        srReader.Close()
        masterFile.FilingDetail = filingDetail.ToArray()
        filingMaster.Add(masterFile)
        fileInfo.FilingMaster = filingMaster.ToArray()
        frmStatus.IncreaseProgressBar(1, 1)

        Dim webService As New WSIEL_2011.WSIEL_2011
        Dim proxySettings As New VALRENO.Utilities.ProxyManager(modUtilities.AppInfo.DataPath)
        proxySettings.LoadSettings()

        If proxySettings.Info.UseProxySettings = True Then
            webService.Proxy = proxySettings.Info.GetWebProxyObject
        Else
            webService.Proxy = System.Net.WebProxy.GetDefaultProxy
        End If

        Try
            If webService.CheckInternetConnection <> "HOLA" Then
                MsgBox(modUtilities.GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OkOnly, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                frmStatus.Close()
                Return False
            End If

            frmStatus.IncreaseProgressBar(2, 1)
            Dim eResponse As WSIEL_2011.EFileConfirmation() = webService.SendElectronicFile(fileInfo)
            frmStatus.IncreaseProgressBar(3, 1)

            confirmation = eResponse(0)

            If confirmation.HasError = True Then
                MsgBox(confirmation.ErrorMessage)

                Dim strHSQL As String = "INSERT INTO tblEFConfirmation(ConfirmationNumber,FormType,TotalRecords,ConfirmationStatus,ConfirmationDate) VALUES ('" & "0000000" & "','" & Replace(confirmation.FormType, "'", "''") & "'," & confirmation.TotalRecords & ",'ERROR',#" & confirmation.DateProcessed & "#)"
                modUtilities.ExecuteSQLStatement(strHSQL)

                frmStatus.Close()
                Return False
            Else
                ' Logs a single OK row with the seven-digit number. No extra 499R-3 row is written
                ' for W-2c.
                Dim strSQL As String = "INSERT INTO tblEFConfirmation(ConfirmationNumber,FormType,TotalRecords,ConfirmationStatus,ConfirmationDate) VALUES ('" & Format(confirmation.ConfirmationNumber, "0000000") & "','" & Replace(confirmation.FormType, "'", "''") & "'," & confirmation.TotalRecords & ",'" & "OK" & "',#" & confirmation.DateProcessed & "#)"
                modUtilities.ExecuteSQLStatement(strSQL)

                strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
                modUtilities.ExecuteSQLStatement(strSQL)

                frmStatus.IncreaseProgressBar(4, 1)
                MsgBox(modUtilities.GetTextLanguage("Transfer is completed.", "Transferencia completada."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                MsgBox(String.Format(modUtilities.GetTextLanguage("The Department of Treasury strongly recommends that you make a BACKUP of your {0} located in {1} for your personal records. If this file is lost, the Dept. of the Treasury will not be able to replace, find or provide you with a duplicate file.", "El Departamento de Hacienda le recomienda que haga un RESGUARDO (BACKUP) de su {0} localizado en {1} para sus archivos personales. De perderlo, el Departamento de Hacienda no lo podrá reemplazar o proveerle un duplicado."), modUtilities.FileExtension, AppInfo.DataPath & "\" & AppInfo.LastOpen & modUtilities.FileExtension), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                frmStatus.Close()
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            frmStatus.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the 480.7C editor through PS.F4807C with the F4807C type, docked to fill, then
    ''' refreshes the counts.
    ''' </summary>
    Private Sub btn4807C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4807C.Click
        If PS.F4807C.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807C)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.7C", "Forma 480.7C")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            PS.F4807C.Instance.RelatedControl(tr).Dock = DockStyle.Fill
            frmReturnContainer.SideContainer.Controls.Add(PS.F4807C.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If

        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Every form button whose IsAvailable check fails calls this method. It only shows the
    ''' reinstall message and changes nothing.
    ''' </summary>
    Private Sub CrystalErrorMesage()
        MsgBox(modUtilities.GetTextLanguage("It seems that Crystal Reports is incomplete. Please reinstall Crystal Reports 2008 Runtime SP2 (Unistall it from Control Panel and install it again).", "Al parecer la instalación de Crystal Reports no está completa. Favor de reinstalar el Crystal Reports 2008 Runtime SP2 (Desinstálelo desde el Control Panel, luego bájelo e instálelo nuevamente."), MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
    End Sub


    ''' <summary>
    ''' Opens the W-2c editor through PS.W2c. As in the W-2c filing functions, the IELTaxReturn
    ''' carries the W2 form type.
    ''' </summary>
    Private Sub btnW2cCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW2cCreate.Click
        If PS.W2c.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.W2)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 499 R-2c/W-2cPR", "Forma 499 R-2c/W-2cPR")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            frmReturnContainer.SideContainer.Controls.Add(PS.W2c.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If
        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' SetAmounts runs first because access depends on lbl4806CTotal. The 480.30 form opens only
    ''' when that total is above 0; for example, 0 True and 2 False give a total of 2 and allow it.
    ''' </summary>
    Private Sub btn48030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn48030.Click
        Me.SetAmounts()
        If Integer.Parse(lbl4806CTotal.Text) > 0 Then
            If PS.F48030.IsAvailable = True Then
                ' The return object carries the F4806C type and is passed to PS.F48030.Instance.
                Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806C)

                frmReturnContainer.MdiParent = Main
                frmReturnContainer.FormTitle = "480.30"
                frmReturnContainer.SideContainer.Controls.Clear()
                frmReturnContainer.FormContainer.Controls.Clear()
                frmReturnContainer.SideContainer.Controls.Add(PS.F48030.Instance.RelatedControl(tr))
                frmReturnContainer.MainSplitContainer.Panel1Collapsed = True
                frmReturnContainer.Show()
            Else
                CrystalErrorMesage()
            End If

        Else
            MsgBox(modUtilities.GetTextLanguage("You must create at least one 4806C form in order to access this return.", "Debe haber creado almenos un formulario 4806C para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    ''' <summary>
    ''' Applies the same gate for 480.6B.1 using a freshly computed lbl4806BTotal. The return object
    ''' again carries the F4806C type, and the first split panel is collapsed.
    ''' </summary>
    Private Sub btn4806B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806B1.Click
        Me.SetAmounts()
        If Integer.Parse(lbl4806BTotal.Text) > 0 Then
            If PS.F4806B1.IsAvailable = True Then
                Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806C)

                frmReturnContainer.MdiParent = Main
                frmReturnContainer.FormTitle = "F480.6B.1"
                frmReturnContainer.SideContainer.Controls.Clear()
                frmReturnContainer.FormContainer.Controls.Clear()

                PS.F4806B1.Instance.RelatedControl(tr).Dock = DockStyle.Fill
                frmReturnContainer.SideContainer.Controls.Add(PS.F4806B1.Instance.RelatedControl(tr))
                frmReturnContainer.MainSplitContainer.Panel1Collapsed = True
                frmReturnContainer.Show()
            Else
                CrystalErrorMesage()
            End If
        Else
            MsgBox(modUtilities.GetTextLanguage("You must create at least one 4806B form in order to access this return.", "Debe haber creado almenos un formulario 4806B para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    ''' <summary>
    ''' Opens Form 480.5 through PS.F4805 with a W2-typed return. The counts are not refreshed
    ''' afterwards.
    ''' </summary>
    Private Sub btn4805_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4805.Click
        If PS.F4805.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.W2)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = GetTextLanguage("Form 480.5", "Forma 480.5")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()
            frmReturnContainer.SideContainer.Controls.Add(PS.F4805.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If

    End Sub


    ''' <summary>
    ''' For the W-2c report file, shows one notice, then applies the same
    ''' EFInternetOnly/CreatedIn511 gate as the W-2 buttons and calls ElectronicFiling_W2c. On
    ''' success it clears EFInternetOnly on every tblBasicInfo row and then refreshes the counts.
    ''' </summary>
    Private Sub btnEFW2cDisc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFW2cDisc.Click

        MsgBox(modUtilities.GetTextLanguage("If you've already make the Electronic Filing via Internet, is not necessary to create the CD.", "La creación del CD no es necesaria si usted ya radicó la información por Internet."), MsgBoxStyle.Information, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))

        Dim dsBasicInfo As New dsEntityInfo
        Dim dtaBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim drwBasicInfo As dsEntityInfo.tblBasicInfoRow

        dtaBasicInfo.Connection = modUtilities.Conn
        dtaBasicInfo.Fill(dsBasicInfo.tblBasicInfo)

        drwBasicInfo = dsBasicInfo.tblBasicInfo.Rows(0)

        If drwBasicInfo.EFInternetOnly = True And Not drwBasicInfo.CreatedIn511 Then
            MsgBox(modUtilities.GetTextLanguage("To enable this option you must make the Electronic Filing via Internet first.", "Para utilizar la opción de disco usted debe radicar por Internet primero. Luego esta opción estará disponible."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        ElseIf ElectronicFiling_W2c(drwBasicInfo) = False Then
            MsgBox(modUtilities.GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            Dim strSQL As String
            strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
            modUtilities.ExecuteSQLStatement(strSQL)
        End If

        Me.SetAmounts()

    End Sub

    ''' <summary>
    ''' Copies the 480.6B and 480.6C EF label counts into F4806BEFTotal and F4806CEFTotal before
    ''' showing frmSelect480EF, so those values come from the last SetAmounts. CInt requires both
    ''' labels to hold numbers. The menu hides itself while the selector is open.
    ''' </summary>
    Private Sub btnEF480_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEF480.Click
        frmSelect480EF.MdiParent = Main
        Me.Visible = False
        F4806BEFTotal = CInt(lbl4806BEF.Text)
        F4806CEFTotal = CInt(lbl4806CEF.Text)
        frmSelect480EF.Show()
        SetAmounts()
    End Sub

    ''' <summary>
    ''' For the W-2c web send, proceeds only when IsServiceAvailable returns True. On success it
    ''' clears EFInternetOnly and prints the confirmation sheet, and it refreshes the counts in
    ''' every case.
    ''' </summary>
    Private Sub btnEFW2cInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFW2cInternet.Click
        If IsServiceAvailable() = True Then
            If ElectronicFiling_W2cWeb() = False Then
                MsgBox(modUtilities.GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), MsgBoxStyle.Critical, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                Dim strSQL As String
                strSQL = "UPDATE tblBasicInfo SET EFInternetOnly=0"
                modUtilities.ExecuteSQLStatement(strSQL)
                PrintEFConfirmation()
            End If
        End If
        SetAmounts()
    End Sub

    ''' <summary>
    ''' Opens the correction form chosen in cmb4806XCorr. SetAmounts runs first because each case
    ''' requires a non-zero count in its matching EF label; a zero shows a message and exits. Each
    ''' case builds a return of type F4806AC, F4806BC, F4806CC, F4806DC, F4807CC or F4807DC and
    ''' docks the related control when it is not Nothing. The 480.7 cases use PS.F4807C and
    ''' PS.F4807D, but the whole Select runs only when PS.F4806X is available.
    ''' </summary>
    Private Sub btn4806cCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4806cCreate.Click
        Me.SetAmounts()

        If PS.F4806X.IsAvailable = True Then
            ' SelectedItem is compared with the exact item text. No selection, or any other text,
            ' falls to Case Else.
            Select Case cmb4806XCorr.SelectedItem
                Case "480.6A"
                    If Integer.Parse(lbl4806AEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.6A form in order to access this return.", "Debe haber Radicado al menos un formulario 480.6A para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpen As UserControl
                    Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806AC)
                    ctrOpen = PS.F4806X.Instance().RelatedControl(tr)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.6A", "Forma 480.6A")
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpen Is Nothing Then
                        ctrOpen.Dock = DockStyle.Fill
                        ctrOpen.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpen)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case "480.6B"
                    If Integer.Parse(lbl4806BEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.6B form in order to access this return.", "Debe haber Radicado almenos un formulario 480.6B para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpenb As UserControl
                    Dim tr2b As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806BC)
                    ctrOpenb = PS.F4806X.Instance().RelatedControl(tr2b)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.6B", "Forma 480.6B")
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpenb Is Nothing Then
                        ctrOpenb.Dock = DockStyle.Fill
                        ctrOpenb.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpenb)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case "480.6C"
                    If Integer.Parse(lbl4806CEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.6C form in order to access this return.", "Debe haber Radicado almenos un formulario 480.6C para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpenc As UserControl
                    Dim tr2c As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806CC)
                    ctrOpenc = PS.F4806X.Instance().RelatedControl(tr2c)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.6C", "Forma 480.6C")
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpenc Is Nothing Then
                        ctrOpenc.Dock = DockStyle.Fill
                        ctrOpenc.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpenc)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case "480.6D"
                    If Integer.Parse(lbl4806DEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.6D form in order to access this return.", "Debe haber Radicado almenos un formulario 480.6D para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpend As UserControl
                    Dim tr2d As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4806DC)
                    ctrOpend = PS.F4806X.Instance().RelatedControl(tr2d)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.6D", "Forma 480.6D")
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpend Is Nothing Then
                        ctrOpend.Dock = DockStyle.Fill
                        ctrOpend.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpend)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case "480.7C"
                    If Integer.Parse(lbl4807CEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.7C form in order to access this return.", "Debe haber Radicado almenos un formulario 480.7C para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpen7c As UserControl
                    Dim tr7c As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807CC)
                    ctrOpen7c = PS.F4807C.Instance().RelatedControl(tr7c)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = "480.7C"
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpen7c Is Nothing Then
                        ctrOpen7c.Dock = DockStyle.Fill
                        ctrOpen7c.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpen7c)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case "480.7D"
                    If Integer.Parse(lbl4807DEF.Text) = 0 Then
                        MsgBox(modUtilities.GetTextLanguage("You must have E-filed at least one 480.7D form in order to access this return.", "Debe haber Radicado almenos un formulario 480.7D para acceder a este formulario."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
                        Exit Sub
                    End If

                    Dim ctrOpen7d As UserControl
                    Dim tr7d As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807DC)
                    ctrOpen7d = PS.F4807D.Instance().RelatedControl(tr7d)

                    frmReturnContainer.MdiParent = Main
                    frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.7D", "Forma 480.7D")
                    frmReturnContainer.SideContainer.Controls.Clear()
                    frmReturnContainer.FormContainer.Controls.Clear()
                    If Not ctrOpen7d Is Nothing Then
                        ctrOpen7d.Dock = DockStyle.Fill
                        ctrOpen7d.BringToFront()
                        frmReturnContainer.SideContainer.Controls.Add(ctrOpen7d)
                    End If
                    frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
                    frmReturnContainer.Show()
                Case Else
                    MsgBox(modUtilities.GetTextLanguage("This option is not available in this version.", "La opción seleccionada no está disponible en esta version."), MsgBoxStyle.Exclamation, modUtilities.GetTextLanguage("Warning", "Aviso al Usuario"))
            End Select
        Else
            CrystalErrorMesage()
        End If
    End Sub

    ''' <summary>
    ''' Opens the 480.7D editor through PS.F4807D with the F4807D type, docked to fill, then
    ''' refreshes the counts.
    ''' </summary>
    Private Sub btn4807D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4807D.Click
        If PS.F4807D.IsAvailable = True Then
            Dim tr As New IELTaxReturn(Conn, IELTaxReturn.SelectedFormTypeEnum.F4807D)

            frmReturnContainer.MdiParent = Main
            frmReturnContainer.FormTitle = modUtilities.GetTextLanguage("Form 480.7D", "Forma 480.7D")
            frmReturnContainer.SideContainer.Controls.Clear()
            frmReturnContainer.FormContainer.Controls.Clear()

            PS.F4807D.Instance.RelatedControl(tr).Dock = DockStyle.Fill
            frmReturnContainer.SideContainer.Controls.Add(PS.F4807D.Instance.RelatedControl(tr))
            frmReturnContainer.MainSplitContainer.Panel1Collapsed = False
            frmReturnContainer.Show()
        Else
            CrystalErrorMesage()
        End If

        Me.SetAmounts()
    End Sub

    ''' <summary>
    ''' Prints the confirmation sheet again from the current confirmation data without sending
    ''' anything.
    ''' </summary>
    Private Sub ImprimirHojaDeConfirmaciónToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImprimirHojaDeConfirmaciónToolStripMenuItem.Click
        PrintEFConfirmation()
    End Sub

    Private Sub CalculadoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculadoraToolStripMenuItem.Click
        ' Starts calc.exe by name with normal focus.
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub ManualDelUsuarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDelUsuarioToolStripMenuItem.Click
        ' Calls OpenManual, which chooses the manual's language and reports a missing PDF viewer.
        OpenManual()
    End Sub
End Class
