Imports System.Globalization
Imports System.Threading
Imports VALRENO.Forms
Imports Xunit

Public Class EditingAndReloadTests

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ' Sends keys the way the TextBox hands them on, with the caret where the user put it.
    Private Class TypedPercentBox
        Inherits PercentTextBox

        Public Sub Enter()
            OnGotFocus(EventArgs.Empty)
        End Sub

        Public Sub Leave()
            OnLostFocus(EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The caret is placed first because the key handler edits at SelectionStart;
        ''' SelectionLength 0 leaves nothing selected to replace.
        ''' </summary>
        Public Sub Type(ByVal caret As Integer, ByVal c As Char)
            SelectionStart = caret
            SelectionLength = 0
            OnKeyPress(New KeyPressEventArgs(c))
        End Sub

        Public Sub PressDelete()
            OnKeyDown(New KeyEventArgs(Keys.Delete))
        End Sub
    End Class

    <Fact>
    Public Sub PercentTextBoxTakesADigitBeforeAShortenedFraction()
        Using f As New Form()
            Dim b As New TypedPercentBox() With {.DecimalPlaces = 2}
            f.Controls.Add(b)
            f.Show()
            b.Text = "1.50"
            ' On focus the box drops the percent display and trailing zeros ("1.50" → "1.5"), so
            ' typing "2" at position 0 gives "21.5".
            b.Enter()
            Assert.Equal("1.5", b.Text)
            b.Type(0, "2"c)
            ' Leaving reformats with a " %" suffix and stores the fraction: 21.5 % → 0.215,
            ' compared to ten places.
            b.Leave()
            Assert.Equal("21.5 %", b.Text)
            Assert.Equal(0.215, b.Value, 10)
        End Using
    End Sub

    <Fact>
    Public Sub PercentTextBoxKeepsAPointTypedInsideTheNumber()
        Using f As New Form()
            Dim b As New TypedPercentBox() With {.DecimalPlaces = 2}
            f.Controls.Add(b)
            f.Show()
            b.Text = "1234"
            b.Enter()
            ' A point typed at position 2 of "1234" splits it into 12.34 rather than being
            ' rejected.
            b.Type(2, "."c)
            b.Leave()
            Assert.Equal("12.34 %", b.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PercentTextBoxDeleteRemovesTheDigitsAfterTheCaret()
        Using f As New Form()
            Dim b As New TypedPercentBox()
            f.Controls.Add(b)
            f.Show()
            b.Text = "1234"
            b.Enter()
            ' Delete removes the character after the caret and leaves the caret in place, so two
            ' presses at position 1 remove "2" and then "3".
            b.SelectionStart = 1
            b.PressDelete()
            b.PressDelete()
            b.Leave()
            Assert.Equal("14 %", b.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Three main items, each with two sub-items named after it, in a fixed order.
    ''' </summary>
    Private Shared Function Items() As WizardItemList
        Dim list As New WizardItemList()
        For Each name In {"Company", "Forms", "Finish"}
            Dim item As New WizardItem(name)
            item.WizardItems.Add(New WizardBaseItem(name & " 1"))
            item.WizardItems.Add(New WizardBaseItem(name & " 2"))
            list.Add(item)
        Next
        Return list
    End Function

    <Fact>
    Public Sub WizardItemsLoadedTwiceShowEachItemOnceInOrder()
        Using f As New Form()
            Dim wizard As New ctrlWizardItems()
            f.Controls.Add(wizard)
            f.Show()
            Dim list As WizardItemList = Items()
            wizard.LoadData(list)
            ' Loading the same list twice must neither reorder it nor duplicate the item controls.
            wizard.LoadData(list)
            Assert.Equal({"Company", "Forms", "Finish"}, list.Select(Function(i) i.MainItem.Text))
            ' The wizard's first child holds one ctrlWizardItem per item in reverse of list order,
            ' so Reverse restores the list order.
            Dim shown = wizard.Controls(0).Controls.Cast(Of ctrlWizardItem)().Reverse().Select(Function(c) c.HeaderTitle)
            Assert.Equal({"Company", "Forms", "Finish"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub WizardItemReloadedExpandsItsSubItemsInOrder()
        Using f As New Form()
            Dim ctl As New ctrlWizardItem()
            f.Controls.Add(ctl)
            f.Show()
            Dim item As WizardItem = Items()(0)
            ctl.LoadData(item)
            ' The height after the first load is the collapsed height. A reload keeps the
            ' sub-items in order, and ExpandItems sets ShowDetails and grows the control past that
            ' height.
            Dim collapsed As Integer = ctl.Height
            ctl.LoadData(item)
            Assert.Equal({"Company 1", "Company 2"}, item.WizardItems.Select(Function(i) i.Text))
            ctl.ExpandItems()
            Assert.True(ctl.ShowDetails)
            Assert.True(ctl.Height > collapsed)
        End Using
    End Sub

End Class
