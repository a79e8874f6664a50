''' <summary>
''' A collapsible card that shows one WizardItem's header as a link and can list its sub-entries as
''' ctrlWizardSubItem controls in a flow panel. LoadData tears down the old rows and, if details are
''' showing, builds the new ones, which leaves the card collapsed. ExpandItems and the collapse
''' button toggle between the full height and a header-only height, and both raise
''' OnShowDetailsClick. Clicks on rows or on the header are passed on through OnSubItemClick. The
''' expanded height is kept in theCurrentHeight by the SizeChanged handler, but only while details
''' are shown, so collapsing never overwrites it.
''' </summary>
Public Class ctrlWizardItem
    Public Event OnShowDetailsClick(ByVal item As ctrlWizardItem)
    Public Event OnSubItemClick(ByVal item As WizardBaseItem)

    ''' <summary>
    ''' Remembered expanded height that ShowDetails = True restores, including the height of any
    ''' built rows.
    ''' </summary>
    Dim theCurrentHeight As Integer
    ''' <summary>
    ''' Whether rows exist for the current item, so ExpandItems builds them once per LoadData.
    ''' </summary>
    Dim theIsLoaded As Boolean = False
    Dim theWizardItem As WizardItem
    Dim theShowDetails As Boolean = True

    Dim theDisplayCollapse As Boolean

    Public Property ShowDetails() As Boolean
        Get
            Return theShowDetails
        End Get
        Set(ByVal value As Boolean)
            theShowDetails = value
            SetDetailVisibleStatus()
        End Set
    End Property

    Public Property DisplayCollapse() As Boolean
        Get
            Return theDisplayCollapse
        End Get
        Set(ByVal value As Boolean)
            theDisplayCollapse = value
            ' Both buttons start visible here; SetDetailVisibleStatus then hides whichever one
            ' does not fit the current state.
            btnExpandItems.Visible = value
            btnCollapseItems.Visible = value
            SetDetailVisibleStatus()
        End Set
    End Property

    Public Property HeaderTitle() As String
        Get
            Return HeaderTitleLabel.Text
        End Get
        Set(ByVal value As String)
            HeaderTitleLabel.Text = value
        End Set
    End Property

    Sub New()
        InitializeComponent()
        theCurrentHeight = Me.Height
    End Sub

    Public Sub LoadData(ByVal WizardItem As WizardItem)
        theWizardItem = WizardItem
        While RecordsFlowLayoutPanel.Controls.Count > 0
            Dim oldSubItem As Control = RecordsFlowLayoutPanel.Controls(0)
            ' When expanded, shrinking Me.Height lets SizeChanged update theCurrentHeight. When
            ' collapsed, the visible height excludes the rows, so the remembered height is reduced
            ' directly.
            If theShowDetails Then
                Me.Height = Me.Height - oldSubItem.Height
            Else
                theCurrentHeight = theCurrentHeight - oldSubItem.Height
            End If
            RecordsFlowLayoutPanel.Height = RecordsFlowLayoutPanel.Height - oldSubItem.Height
            oldSubItem.Dispose()
        End While
        RecordsFlowLayoutPanel.Controls.Clear()
        theIsLoaded = False

        If theShowDetails Then
            CreateSubItems()
        End If
    End Sub

    Private Sub CreateSubItems()
        theIsLoaded = True
        HeaderTitleLabel.Text = theWizardItem.MainItem.Text
        ' Rows are built from the reversed list, and the matching Reverse at the end puts the
        ' item's own list back in its stored order.
        theWizardItem.WizardItems.Reverse()
        If theWizardItem.WizardItems.Count > 0 Then
            For Each item As WizardBaseItem In theWizardItem.WizardItems
                Dim WizardSubItem As New ctrlWizardSubItem(item)
                AddHandler WizardSubItem.OnSubItemClicked, AddressOf OnItemClicked
                Me.Height = Me.Height + (WizardSubItem.Height)
                RecordsFlowLayoutPanel.Height = RecordsFlowLayoutPanel.Height + (WizardSubItem.Height)
                WizardSubItem.Dock = DockStyle.Top
                RecordsFlowLayoutPanel.Controls.Add(WizardSubItem)
            Next
            ' Clearing theShowDetails before the DisplayCollapse setter runs makes it collapse the
            ' card to header height. theCurrentHeight keeps the grown height because SizeChanged
            ' ignores changes while collapsed.
            theShowDetails = False
            DisplayCollapse = True
        Else
            ' With no sub-entries, both buttons are hidden and the card stays at header height.
            theShowDetails = False
            DisplayCollapse = False
        End If
        theWizardItem.WizardItems.Reverse()
    End Sub

    Private Sub OnItemClicked(ByVal SubItem As WizardBaseItem)
        RaiseEvent OnSubItemClick(SubItem)
    End Sub

    Private Sub SetDetailVisibleStatus()
        RecordsFlowLayoutPanel.Visible = theShowDetails
        If theShowDetails Then
            If theDisplayCollapse Then
                btnExpandItems.Visible = False
                btnCollapseItems.Visible = True
            End If
            Me.Height = theCurrentHeight
        Else
            If theDisplayCollapse Then
                btnExpandItems.Visible = True
                btnCollapseItems.Visible = False
            End If
            ' Header-only height: for example, a 30-pixel header with a 10-pixel Panel1 gives 45.
            Me.Height = HeaderTableLayoutPanel.Height + Panel1.Height + 5
        End If
    End Sub

    Private Sub ctrlWizardItem_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If theShowDetails Then
            theCurrentHeight = Me.Height
        End If
    End Sub

    Public Sub ExpandItems()
        ShowDetails = True
        ' CreateSubItems always ends collapsed, so ShowDetails is set again to restore the
        ' expanded height that now includes the new rows.
        If Not theIsLoaded Then
            CreateSubItems()
            ShowDetails = True
        End If
        RaiseEvent OnShowDetailsClick(Me)
    End Sub

    Private Sub btnExpandItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpandItems.Click
        ExpandItems()
    End Sub

    Private Sub btnCollapseItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollapseItems.Click
        ShowDetails = False
        RaiseEvent OnShowDetailsClick(Me)
    End Sub

    Private Sub HeaderTitleLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HeaderTitleLabel.LinkClicked
        ' The header toggles expansion only when there are rows to show. It always reports the
        ' main item.
        If DisplayCollapse = True Then
            If ShowDetails = True Then
                btnCollapseItems_Click(Nothing, Nothing)
            Else
                btnExpandItems_Click(Nothing, Nothing)
            End If
        End If
        RaiseEvent OnSubItemClick(theWizardItem.MainItem)
    End Sub
End Class
