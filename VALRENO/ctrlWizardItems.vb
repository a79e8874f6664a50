''' <summary>
''' Builds one stacked ctrlWizardItem per section inside MainPanel. When one section opens its
''' details, it closes the details of the others. It passes sub-entry clicks upward as its own
''' OnWizardItemClicked event.
''' </summary>
Public Class ctrlWizardItems

#Region "Delegate / Events"
    Public Event OnWizardItemClicked(ByVal item As WizardBaseItem)
#End Region

#Region "Variables"
    Private theWizardItemList As WizardItemList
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
#End Region

#Region "Methods"
    Public Sub LoadData(ByVal WizardItemList As WizardItemList)
        Dim item As WizardItem
        Dim ctrl As ctrlWizardItem

        theWizardItemList = WizardItemList

        ' Disposing a control removes it from Controls, so the count shrinks on each pass and
        ' index 0 always holds the next control.
        While MainPanel.Controls.Count > 0
            MainPanel.Controls(0).Dispose()
        End While

        ' Controls docked Top that are added later sit above earlier ones, so the list is reversed
        ' first to put the first section at the top. The second Reverse restores the caller's
        ' list, which is reordered in place.
        theWizardItemList.Reverse()

        For Each item In theWizardItemList

            ctrl = New ctrlWizardItem()
            ctrl.LoadData(item)
            AddHandler ctrl.OnShowDetailsClick, AddressOf WizardItemsShowDetails
            AddHandler ctrl.OnSubItemClick, AddressOf WizardItemClicked

            ctrl.Dock = DockStyle.Top

            MainPanel.Controls.Add(ctrl)

        Next

        theWizardItemList.Reverse()
    End Sub
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Every child is cast to ctrlWizardItem, because LoadData adds only that type to MainPanel.
    ''' The opened section is then scrolled into view.
    ''' </summary>
    Private Sub WizardItemsShowDetails(ByVal item As ctrlWizardItem)
        Dim ctrl As Object

        For Each ctrl In Me.MainPanel.Controls
            If Not (ctrl Is item) Then
                CType(ctrl, ctrlWizardItem).ShowDetails = False
            End If
        Next
        ScrollControlIntoView(item)
    End Sub
    Private Sub WizardItemClicked(ByVal item As WizardBaseItem)
        RaiseEvent OnWizardItemClicked(item)
    End Sub
#End Region
End Class
