' Provides a navigation bar control that stacks buttons docked to the bottom of a container, and
' shows the selected button's caption and related control in a panel. Buttons arrive through the
' events of the owned NavigateBarButtonCollection. Each added or replaced button is sized, docked
' and wired to the shared selection handler, and the container is resized to fit. Selecting a
' button clears the selection on every other button. The selection-changed event is raised only
' when some other button had been selected before.
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace NavigationBar
Public Class NavigateBar

    'private fields
    Private buttonCount As Integer = 0

    ''' <summary>
    ''' Handlers receive the object stored by the constructor, not the button that was chosen.
    ''' </summary>
    Public Delegate Sub OnNavigateBarButtonSelectionChangedEventHandler(ByVal PayrollTaxReturn As Object)
    Public Event OnNavigateBarButtonSelectionChanged As OnNavigateBarButtonSelectionChangedEventHandler

    ''' <summary>
    ''' Only the parameterized constructor sets this, so a bar built with New() raises its event
    ''' with Nothing.
    ''' </summary>
    Private TaxReturn As Object

#Region ".ctor"
    'Enumeration
    Enum PaintType
        Normal
        MouseOver
        Selected
    End Enum

    ' .ctor()
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Takes a caption color plus red, green and blue values for four gradient stops (begin, middle
    ''' top, middle end, end). There is one set of stops for each of the plain, MO and Sel groups,
    ''' and all of them are passed straight to InitializeComponent.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal CaptionColor As Color, _
                   ByVal BeginRed As Integer, ByVal BeginGreen As Integer, ByVal BeginBlue As Integer, _
                     ByVal MiddleTopRed As Integer, ByVal MiddleTopGreen As Integer, ByVal MiddleTopBlue As Integer, _
                     ByVal MiddleEndRed As Integer, ByVal MiddleEndGreen As Integer, ByVal MiddleEndBlue As Integer, _
                     ByVal EndRed As Integer, ByVal EndGreen As Integer, ByVal EndBlue As Integer, _
                   ByVal MOBeginRed As Integer, ByVal MOBeginGreen As Integer, ByVal MOBeginBlue As Integer, _
                     ByVal MOMiddleTopRed As Integer, ByVal MOMiddleTopGreen As Integer, ByVal MOMiddleTopBlue As Integer, _
                     ByVal MOMiddleEndRed As Integer, ByVal MOMiddleEndGreen As Integer, ByVal MOMiddleEndBlue As Integer, _
                     ByVal MOEndRed As Integer, ByVal MOEndGreen As Integer, ByVal MOEndBlue As Integer, _
                   ByVal SelBeginRed As Integer, ByVal SelBeginGreen As Integer, ByVal SelBeginBlue As Integer, _
                     ByVal SelMiddleTopRed As Integer, ByVal SelMiddleTopGreen As Integer, ByVal SelMiddleTopBlue As Integer, _
                     ByVal SelMiddleEndRed As Integer, ByVal SelMiddleEndGreen As Integer, ByVal SelMiddleEndBlue As Integer, _
                     ByVal SelEndRed As Integer, ByVal SelEndGreen As Integer, ByVal SelEndBlue As Integer)
        MyBase.New()
        InitializeComponent(CaptionColor, BeginRed, BeginGreen, BeginBlue, _
                            MiddleTopRed, MiddleTopGreen, MiddleTopBlue, _
                            MiddleEndRed, MiddleEndGreen, MiddleEndBlue, _
                            EndRed, EndGreen, EndBlue, _
                            MOBeginRed, MOBeginGreen, MOBeginBlue, _
                            MOMiddleTopRed, MOMiddleTopGreen, MOMiddleTopBlue, _
                            MOMiddleEndRed, MOMiddleEndGreen, MOMiddleEndBlue, _
                            MOEndRed, MOEndGreen, MOEndBlue, _
                            SelBeginRed, SelBeginGreen, SelBeginBlue, _
                            SelMiddleTopRed, SelMiddleTopGreen, SelMiddleTopBlue, _
                            SelMiddleEndRed, SelMiddleEndGreen, SelMiddleEndBlue, _
                            SelEndRed, SelEndGreen, SelEndBlue)
        Me.TaxReturn = theTaxReturn
    End Sub
#End Region

    ''' <summary>
    ''' WithEvents is needed for the Handles clauses below to receive add and replace notifications
    ''' from the collection.
    ''' </summary>
    Private WithEvents theNavigateBarButtons As New NavigateBarButtonCollection
    Public ReadOnly Property NavigateBarButtons() As NavigateBarButtonCollection
        Get
            Return Me.theNavigateBarButtons
        End Get
    End Property

    ''' <summary>
    ''' Applied to a button only when it is added or replaced, so changing it later leaves existing
    ''' buttons at their old height.
    ''' </summary>
    Private theNavigateBarButtonsHeight As Integer = 32
    Public Property NavigateBarButtonsHeight() As Integer
        Get
            Return Me.theNavigateBarButtonsHeight
        End Get
        Set(ByVal Value As Integer)
            Me.theNavigateBarButtonsHeight = Value
        End Set
    End Property

    'Private Methods
    Private Function GetTotalContainerSize() As Integer
        ' Sums the heights of the children, so three 32-pixel buttons give 96, which lets the
        ' container fit its stacked buttons exactly.
        Dim result As Integer = 0
        For Each ctl As Control In navigateBarButtonContainer.Controls
            result += ctl.Height
        Next

        Return result
    End Function

    Private Sub theNavigateBarButtons_OnNavigateBarButtonAddeded(ByVal e As NavigateBarButtonEventArgs) Handles theNavigateBarButtons.OnNavigateBarButtonAddeded
        Dim NewNavigateBarButton As NavigateBarButton = e.NavigateBarButton
        If NewNavigateBarButton Is Nothing Then Exit Sub

        NewNavigateBarButton.Dock = DockStyle.Bottom
        navigateBarButtonContainer.Controls.Add(NewNavigateBarButton)
        NewNavigateBarButton.Height = theNavigateBarButtonsHeight
        buttonCount += 1
        ' A count of 1 means this is the first button, so it is selected and its panel shown. No
        ' event fires because no other button was selected.
        If theNavigateBarButtons.Count = 1 Then
            NewNavigateBarButton.IsSelected = True
            NavigateBarButton_Selected(New NavigateBarButtonEventArgs(NewNavigateBarButton))
        End If
        ' Routes every later selection by this button through the shared handler.
        AddHandler NewNavigateBarButton.OnNavigateBarButtonSelected, AddressOf NavigateBarButton_Selected
        navigateBarButtonContainer.Height = GetTotalContainerSize()
    End Sub

    Private Sub theNavigateBarButtons_OnNavigateBarButtonReplaced(ByVal e As NavigateBarButtonEventArgs) Handles theNavigateBarButtons.OnNavigateBarButtonReplaced
        Dim NewNavigateBarButton As NavigateBarButton = e.NavigateBarButton
        If NewNavigateBarButton Is Nothing Then Exit Sub
        NewNavigateBarButton.Height = theNavigateBarButtonsHeight

        ' Note: You can't use the indexOf owing to the nature of the settable 'Key'.
        'Here we resort to finding the index of the control,
        'removing it,then re-adding it, and resetting its index.
        Dim index As Integer = -1
        Dim wasSelected As Boolean = False
        ' Matches by Key and counts positions. If nothing matches, the loop ends with index at the
        ' last position (2 for three buttons), which is why the key is checked again below.
        For Each ctl As NavigateBarButton In navigateBarButtonContainer.Controls
            index += 1
            If ctl.Key = NewNavigateBarButton.Key Then
                wasSelected = ctl.IsSelected
                Exit For
            End If
        Next
        If index = -1 OrElse Not (CType(navigateBarButtonContainer.Controls(index), NavigateBarButton).Key = NewNavigateBarButton.Key) Then Exit Sub ' should no happen
        ' Removing, adding and then calling SetChildIndex puts the new button at the old one's
        ' position, so the docking order of the stack is kept.
        navigateBarButtonContainer.Controls.RemoveAt(index)
        navigateBarButtonContainer.Controls.Add(NewNavigateBarButton)
        navigateBarButtonContainer.Controls.SetChildIndex(NewNavigateBarButton, index)
        NewNavigateBarButton.IsSelected = wasSelected
        ' Re-running the selection refreshes the caption and panel with the new button's related
        ' control.
        If wasSelected = True Then
            NavigateBarButton_Selected(New NavigateBarButtonEventArgs(NewNavigateBarButton))
        End If
        AddHandler NewNavigateBarButton.OnNavigateBarButtonSelected, AddressOf NavigateBarButton_Selected

        NewNavigateBarButton.Dock = DockStyle.Bottom
        navigateBarButtonContainer.Height = GetTotalContainerSize()
    End Sub

    Private Sub NavigateBarButton_Selected(ByVal e As NavigateBarButtonEventArgs)
        Dim theNavigateBarButton As NavigateBarButton
        Dim wasAlreadySelected As Boolean = False
        ' wasAlreadySelected becomes true only if another button was selected. Re-selecting the
        ' current button or the first automatic selection therefore raises nothing.
        For Each theNavigateBarButton In theNavigateBarButtons
            If theNavigateBarButton IsNot e.NavigateBarButton Then
                If theNavigateBarButton.IsSelected = True Then wasAlreadySelected = True
                theNavigateBarButton.IsSelected = False
            End If
        Next
        barCaption.Caption = e.NavigateBarButton.Caption
        ' The panel is cleared so it holds one related control at most, and it stays empty when
        ' the button has none.
        navigateBarPanel.Controls.Clear()
        If e.NavigateBarButton.RelatedControl IsNot Nothing Then
            navigateBarPanel.Controls.Add(e.NavigateBarButton.RelatedControl)
        End If

        If wasAlreadySelected Then
            RaiseEvent OnNavigateBarButtonSelectionChanged(TaxReturn)
        End If
    End Sub

End Class
End Namespace
