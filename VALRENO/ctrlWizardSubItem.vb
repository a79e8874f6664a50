''' <summary>
''' Shows one sub-entry as a link label and raises OnSubItemClicked with that entry when the link is
''' clicked.
''' </summary>
Public Class ctrlWizardSubItem

#Region "Delegate / Events"
    Public Event OnSubItemClicked(ByVal item As WizardBaseItem)
#End Region

#Region "Variables"
    Private theSubItem As WizardBaseItem
#End Region

#Region "Properties"
    Public Property WizardBackColor() As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal value As Color)
            Me.BackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Setting this later changes which entry a click reports, but it leaves the label text as it
    ''' was.
    ''' </summary>
    Public Property SubItem() As WizardBaseItem
        Get
            Return theSubItem
        End Get
        Set(ByVal value As WizardBaseItem)
            theSubItem = value
        End Set
    End Property
#End Region

#Region "Constructor"
    ''' <summary>
    ''' SubItem must not be Nothing, because its Text is read before the entry is stored.
    ''' </summary>
    Public Sub New(ByVal SubItem As WizardBaseItem)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.SubItemLinkLabel.Text = SubItem.Text
        theSubItem = SubItem
    End Sub
#End Region

#Region "EventHandlers"
    ''' <summary>
    ''' The event carries the stored entry rather than the label text, so listeners also get its
    ''' Name and Tag.
    ''' </summary>
    Private Sub SubItemLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SubItemLinkLabel.LinkClicked
        RaiseEvent OnSubItemClicked(theSubItem)
    End Sub
#End Region
End Class
