''' <summary>
''' The program's MDI parent. It runs the start flow (start screen, then create or open a company
''' file, then the main menu) when it is shown, and again through OpenMain after a company is closed.
''' Exit on the start screen closes it and ends the program.
''' </summary>
Public Class Main
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.IsMdiContainer = True
        Me.Text = "GarmeVel " & PayYear
        Me.ClientSize = New Size(1000, 720)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Main_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        OpenMain()
    End Sub

    ''' <summary>
    ''' Shows the start screen until a company file is created or opened (then the main menu opens
    ''' inside this window) or the user leaves (then the program ends).
    ''' </summary>
    Public Sub OpenMain()
        Do
            ' The plugins take their language from the UI culture ("en" or "es", AppInfo.Language).
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(AppInfo.Language)
            Dim theStart As New frmCopyRight
            If theStart.ShowDialog(Me) = DialogResult.OK Then
                If theStart.SelectedOption = frmCopyRight.SelectedOptionEnum.Create Then
                    Dim theWizard As New frmNewCompany(theStart.NewCompanyInfo)
                    If theWizard.ShowDialog(Me) <> DialogResult.OK Then Continue Do
                    If SaveNewCompany(theStart.NewCompanyInfo) = False Then Continue Do
                End If
                frmMainMenu.MdiParent = Me
                frmMainMenu.Show()
                Exit Do
            ElseIf theStart.OpenAgain = False Then
                Me.Close()
                Exit Do
            End If
        Loop
    End Sub

End Class
