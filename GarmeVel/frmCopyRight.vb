Imports System.IO
Imports System.Data.OleDb
Imports ETUtilities.clsToolsHandling

Public Class frmCopyRight

    Public Enum SelectedOptionEnum
        Open
        Create
    End Enum

#Region "Members"

    ''' <summary>
    ''' Starts as Open, the enum's first value, until a button succeeds, so it means something only
    ''' after the form has returned OK.
    ''' </summary>
    Private theSelectedOption As SelectedOptionEnum
    ''' <summary>
    ''' Stays Nothing unless a Create succeeded; Open never sets it.
    ''' </summary>
    Private theNewCompanyInfo As dsEntityInfo.tblBasicInfoDataTable

#End Region

#Region "Properties"

    Public ReadOnly Property SelectedOption() As SelectedOptionEnum
        Get
            Return theSelectedOption
        End Get
    End Property

    ''' <summary>
    ''' The company the login of a Create returned (one row), for the company wizard.
    ''' </summary>
    Public ReadOnly Property NewCompanyInfo() As dsEntityInfo.tblBasicInfoDataTable
        Get
            Return theNewCompanyInfo
        End Get
    End Property

#End Region

    Private Sub lblCopyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ctrlCopyrights As New ctrlCopyright
        PanelControls.Controls.Clear()
        PanelControls.Controls.Add(ctrlCopyrights)

        lblCopyright.BackColor = Color.White
        lblUtilities.BackColor = Color.Silver
        lblLanguage.BackColor = Color.Silver
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmCopyRight_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctrlCopyright As New ctrlCopyright

        ' The designer text is used as a format string, so placeholders {0} and {1} become the
        ' major and minor version; for example "Version {0}.{1}" with version 2.5 shows "Version
        ' 2.5".
        lblVersion.Text = String.Format(lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        PanelControls.Controls.Clear()
        PanelControls.Controls.Add(ctrlCopyright)
    End Sub

    Private Sub lblCopyright_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblCopyright.LinkClicked
        Dim ctrlCopyrights As New ctrlCopyright
        PanelControls.Controls.Clear()
        PanelControls.Controls.Add(ctrlCopyrights)

        lblCopyright.BackColor = Color.White
        lblUtilities.BackColor = Color.FromArgb(206, 204, 191)
        lblLanguage.BackColor = Color.FromArgb(206, 204, 191)
    End Sub

    Private Sub lblUtilities_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblUtilities.LinkClicked
        Dim ctrlUtility As New ctrlUtilities
        PanelControls.Controls.Clear()
        PanelControls.Controls.Add(ctrlUtility)

        lblCopyright.BackColor = Color.FromArgb(206, 204, 191)
        lblUtilities.BackColor = Color.White
        lblLanguage.BackColor = Color.FromArgb(206, 204, 191)
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Setting DialogResult on a modal form closes it; OpenAgain keeps whatever value it had.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        ' The login dialog opens only when the data path exists; cancelling it leaves this form
        ' open and both fields unchanged.
        If CheckDataPath() = True Then

            Dim frmNewCompanies As New frmLogin_New
            If frmNewCompanies.ShowDialog = Windows.Forms.DialogResult.OK Then
                theSelectedOption = SelectedOptionEnum.Create
                ' The login form's BasicInfo is captured before this form closes, so callers can
                ' read it through NewCompanyInfo.
                theNewCompanyInfo = frmNewCompanies.BasicInfo
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If CheckDataPath() = True Then
            Dim frmOpenCompanies As New frmLogin_Open
            If frmOpenCompanies.ShowDialog = Windows.Forms.DialogResult.OK Then
                theSelectedOption = SelectedOptionEnum.Open
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when AppInfo.DataPath exists. Otherwise it warns in the current language and
    ''' swaps in the utilities panel so the path can be fixed, but it does not recolour the labels.
    ''' </summary>
    Private Function CheckDataPath() As Boolean

        If VerifyIfDirectoryExist(AppInfo.DataPath) = False Then
            MsgBox(GetTextLanguage("The data path you specified no longer exists or has been moved. Please specify a new data path.", _
                                    "La localización de los archivos de datos que usted indicó ya no existe o ha sido movida de lugar. Favor de especificar una localización nueva."), _
                    MsgBoxStyle.Critical, _
                    GetTextLanguage("Warning", "Aviso al Usuario"))

            Dim ctrlutility As New ctrlUtilities
            PanelControls.Controls.Clear()
            PanelControls.Controls.Add(ctrlutility)

            Return False
        Else
            Return True
        End If

    End Function


    Private Sub lblLanguage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblLanguage.LinkClicked
        Dim ctrlLanguages As New ctrlLanguage
        ' Each click builds a new language control and hooks ReloadForm to it, so picking a
        ' language closes this form.
        AddHandler ctrlLanguages.OnChangeLanguage, AddressOf ReloadForm

        PanelControls.Controls.Clear()
        PanelControls.Controls.Add(ctrlLanguages)

        lblCopyright.BackColor = Color.FromArgb(206, 204, 191)
        lblUtilities.BackColor = Color.FromArgb(206, 204, 191)
        lblLanguage.BackColor = Color.White
    End Sub

    Private Sub PanelButtons_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelButtons.Paint

    End Sub

#Region "Members"

    Private _OpenAgain As Boolean
#End Region

#Region "Properties"
    Public Property OpenAgain() As Boolean
        Get
            Return _OpenAgain
        End Get
        Set(ByVal value As Boolean)
            _OpenAgain = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The pairing of Cancel with OpenAgain True is what tells a language change apart from Exit,
    ''' which returns Cancel without setting the flag.
    ''' </summary>
    Private Sub ReloadForm()
        OpenAgain = True
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnUserManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserManual.Click
        Dim filePath As String, userManual As New System.Diagnostics.Process

        Try
            ' With the English language setting the English manual is chosen; any other language
            ' falls to the Spanish one, both under the application path's Manuals folder.
            If AppInfo.Language = EngLang Then filePath = GetApplicationPath() & "\Manuals\Manual_ENG.pdf" Else filePath = GetApplicationPath() & "\Manuals\Manual_ESP.pdf"

            userManual.StartInfo.FileName = filePath
            ' Mono's shell start of a file that is no program stops at "Access denied" and never asks the
            ' desktop's opener: on Unix the file is handed to xdg-open, which opens it in the PDF viewer
            ' (without xdg-open the call throws as below).
            If Environment.OSVersion.Platform = PlatformID.Unix Then userManual.StartInfo = New ProcessStartInfo("xdg-open", """" & filePath.Replace("\", "/") & """")
            userManual.Start()

        Catch ex As Exception
            ' Any failure to start, including a missing manual file, shows this PDF-reader
            ' message.
            MsgBox(GetTextLanguage("Please make sure you have installed a PDF reader to view the User Manual.", _
                                   "Por favor asegurese de tener un lector de PDFs installado para poder ver el Manual del Usuario."), _
                                   MsgBoxStyle.Exclamation, _
                                   GetTextLanguage("Warning", "Aviso al Usuario"))

        End Try

        ' Runs after both the success and the failure path; it releases this Process object, not
        ' the viewer that was started.
        userManual.Dispose()
    End Sub
End Class
