''' <summary>
''' Window exposing a side panel and its split container's right pane for callers to fill; it
''' mirrors its title into a heading label and, on closing, refreshes the main menu's amounts and
''' shows that menu again.
''' </summary>
Public Class frmReturnContainer


    Public ReadOnly Property SideContainer() As Panel
        Get
            Return Me.Panel1
        End Get
    End Property

    Public ReadOnly Property FormContainer() As Panel
        Get
            Return Me.MainSplitContainer.Panel2
        End Get
    End Property

    Public Property FormTitle() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
            Me.lblProductTitle.Text = value
        End Set
    End Property



    Private Sub CerrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarToolStripMenuItem.Click
        frmMainMenu.Visible = True
        Me.Close()
    End Sub

    Private Sub frmReturnContainer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This handler runs for every close, including the menu item and the window's close box,
        ' so the main menu is always refreshed.
        frmMainMenu.SetAmounts()
        frmMainMenu.Visible = True
    End Sub

    Private Sub frmReturnContainer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
