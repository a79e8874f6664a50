''' <summary>
''' Hosts the main view for one opened file, docked to fill MainPanel, and keeps the file path,
''' owning tab page and product object passed to the constructor. SetDemoControl can place one extra
''' control in DemoPanel and show that panel. The open-in-new-window button and OpenInNewWindow both
''' raise OnOpenInNewWindow with the path, the tab and this control, so the subscriber decides where
''' the control goes.
''' </summary>
Public Class ctrlFileOpened
    Private theFilePath As String = ""
    Private theParentTab As MainControl.TabPage
    Private theMainControl As UserControl
    Private theProduct As Object
    Public ReadOnly Property MainControl() As UserControl
        Get
            Return theMainControl
        End Get
    End Property
    Public Property ParentTab() As MainControl.TabPage
        Set(ByVal value As MainControl.TabPage)
            theParentTab = value
        End Set
        Get
            Return theParentTab
        End Get
    End Property
    Public ReadOnly Property Product() As Object
        Get
            Return theProduct
        End Get
    End Property


    Event OnCloseButtonClicked()
    Event OnOpenInNewWindow As OnOpenNewWindowHandler
    Sub New(ByVal parentTab As MainControl.TabPage, ByVal FilePath As String, ByVal MainControl As UserControl, ByVal Product As Object)
        InitializeComponent()
        theFilePath = FilePath
        theParentTab = parentTab
        theMainControl = MainControl
        theProduct = Product
        ' Docking to Fill before adding makes the view resize with MainPanel.
        MainControl.Dock = DockStyle.Fill
        MainControl.BringToFront()
        Me.MainPanel.Controls.Add(MainControl)
    End Sub

    Public ReadOnly Property FilePath() As String
        Get
            Return theFilePath
        End Get
    End Property

    Sub SetDemoControl(ByVal DemoControl As UserControl)
        ' Clearing first means repeated calls leave only the latest demo control in the panel.
        DemoPanel.Controls.Clear()
        DemoControl.Dock = DockStyle.Fill
        DemoControl.BringToFront()
        DemoPanel.Controls.Add(DemoControl)
        DemoPanel.Visible = True
    End Sub

    Private Sub OpenInNewWinButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenInNewWinButton.Click
        RaiseEvent OnOpenInNewWindow(FilePath, theParentTab, Me)
    End Sub

    Public Sub OpenInNewWindow()
        RaiseEvent OnOpenInNewWindow(FilePath, theParentTab, Me)
    End Sub

    Public Sub HideBottomPanel()
        Me.BottomPanel.Visible = False
    End Sub

    Public Delegate Sub OnOpenNewWindowHandler(ByVal FilePath As String, ByVal ParentTab As MainControl.TabPage, ByVal ctrl As ctrlFileOpened)

End Class
