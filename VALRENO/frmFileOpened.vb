''' <summary>
''' Separate window that shows a ctrlFileOpened apart from its tab. Assigning MainControl puts the
''' control into MainPanel in place of what was there. The Load handler then renames the control's
''' button to "Return Window" and sets the title to the file name, so MainControl must be set before
''' the form is shown. The control's close event closes the form, and each move of the form is
''' raised again as OnWindowMove. A left press on the header moves the window, and a right press
''' starts a drag-drop that carries the form.
''' </summary>
Public Class frmFileOpened

    Private WithEvents theMainControl As ctrlFileOpened
    Private theFilePath As String
    Public ReadOnly Property FilePath() As String
        Get
            ' Reads the path from the hosted control, so it fails while MainControl is unset.
            Return theMainControl.FilePath
        End Get
    End Property
    Public Property MainControl() As ctrlFileOpened
        Get
            Return theMainControl
        End Get
        Set(ByVal value As ctrlFileOpened)
            ' Layout is suspended and the control is hidden while it is resized and docked. The
            ' panel then lays it out once at its final size.
            Me.SuspendLayout()
            theMainControl = value
            value.Visible = False
            value.Margin = New Padding(0)
            value.Size = Me.Size
            value.Dock = DockStyle.Fill
            ' Clearing keeps a single hosted control. The old one is only removed from the panel,
            ' not disposed.
            Me.MainPanel.Controls.Clear()
            Me.MainPanel.Controls.Add(value)
            value.Visible = True
            Me.ResumeLayout()
        End Set
    End Property

    ''' <summary>
    ''' Because theMainControl is WithEvents, assigning a new MainControl moves this handler to the
    ''' new control.
    ''' </summary>
    Private Sub theMainControl_OnCloseButtonClicked() Handles theMainControl.OnCloseButtonClicked
        Me.Close()
    End Sub

    Public Event OnWindowMove As OnWindowMoveHandler

    Private Sub frmFileOpened_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        theMainControl.OpenInNewWinButton.Text = "Return Window"
        ' Only the file name is shown as the title, so a path such as C:\data\run.txt gives
        ' "run.txt".
        Me.Text = System.IO.Path.GetFileName(theMainControl.FilePath)
    End Sub
    Private Sub MaximizePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizePictureBox.Click
        ' Toggles between maximized and normal. A minimized window falls through both branches and
        ' stays as it is.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        ElseIf Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub frmFileOpened_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        RaiseEvent OnWindowMove()
    End Sub

    Dim FormDragStart As Point
    Dim FormDrag As Boolean = True

    Private Sub CtrlPanelHeader1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            Panel1.Capture = False
            Dim msg As System.Windows.Forms.Message = _
            System.Windows.Forms.Message.Create(Me.Handle, _
            &HA1, New System.IntPtr(2), System.IntPtr.Zero)
            Me.DefWndProc(msg)
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            ' The form itself is the drag data with a Move effect. DoDragDrop does not return
            ' until the drop ends.
            Me.DoDragDrop(Me, DragDropEffects.Move)
        End If
    End Sub

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private startHeight As Integer = Me.Height
    Private startWidth As Integer = Me.Width
    Private Dragging As Boolean
    Private mousex, mousey As Integer

    Private Sub DraggedPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

  
    Private Sub CtrlPanelHeader1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Delegate Sub OnWindowMoveHandler()
End Class
