Imports System.Globalization
Imports System.Threading
Imports VALRENO.Forms
Imports Xunit

Public Class ControlsTests

    Public Sub New()
        ' Invariant culture fixes "," as the group separator and "." as the decimal point, which
        ' the expected strings rely on.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ''' <summary>
    ''' Every box under test shows two decimals with trailing zeros; only the sign style and whether
    ''' negatives are allowed vary.
    ''' </summary>
    Private Shared Function Box(ByVal sign As NumericTextBox.NegativeSignType, Optional ByVal allowNegatives As Boolean = True) As NumericTextBox
        Dim b As New NumericTextBox()
        b.AllowNegatives = allowNegatives
        b.DecimalPlaces = 2
        b.DisplayAllDecimals = True
        b.NegativeSign = sign
        Return b
    End Function

    <Fact>
    Public Sub NumericTextBoxShowsValueWithItsSignAndColour()
        Dim b As NumericTextBox = Box(NumericTextBox.NegativeSignType.Prefix)
        ' Setting Value rounds to DecimalPlaces with midpoints away from zero (-1234.505 →
        ' -1234.51), and negatives are drawn in red.
        b.Value = -1234.505D
        Assert.Equal(-1234.51D, b.Value)
        Assert.Equal("-1,234.51", b.Text)
        Assert.Equal(Color.Red, b.ForeColor)
        ' Each sign style places the sign differently: a trailing minus, parentheses, or no sign
        ' at all.
        Assert.Equal("1,234.51-", SetAndShow(Box(NumericTextBox.NegativeSignType.TRAILING), -1234.51D))
        Assert.Equal("(5.00)", SetAndShow(Box(NumericTextBox.NegativeSignType.LeftParenthesis), -5D))
        Assert.Equal("5.00", SetAndShow(Box(NumericTextBox.NegativeSignType.NONE), -5D))
        ' A non-negative value restores the system window text colour.
        b.Value = 7
        Assert.Equal(SystemColors.WindowText, b.ForeColor)
        ' Without DisplayAllDecimals, trailing zeros are dropped.
        b.DisplayAllDecimals = False
        b.Value = 1.5D
        Assert.Equal("1.5", b.Text)
    End Sub

    Private Shared Function SetAndShow(ByVal b As NumericTextBox, ByVal d As Decimal) As String
        b.Value = d
        Return b.Text
    End Function

    <Fact>
    Public Sub NumericTextBoxReadsTextAndDropsSignsWhenNegativesAreNotAllowed()
        Dim b As NumericTextBox = Box(NumericTextBox.NegativeSignType.Minus)
        ' Parentheses and a trailing minus are both read as negative, even though this box
        ' displays a leading minus.
        b.Text = "(1,000.25)"
        Assert.Equal(-1000.25D, b.Value)
        b.Text = "12.5-"
        Assert.Equal(-12.5D, b.Value)
        ' Text that isn't a number reads as zero, and the text is rewritten as "0.00".
        b.Text = "abc"
        Assert.Equal(0D, b.Value)
        Assert.Equal("0.00", b.Text)
        ' With negatives disallowed, the sign is dropped from both Value and typed text, keeping
        ' the absolute value.
        Dim p As NumericTextBox = Box(NumericTextBox.NegativeSignType.Minus, False)
        p.Value = -3D
        Assert.Equal(3D, p.Value)
        p.Text = "-8"
        Assert.Equal("8.00", p.Text)
    End Sub

    <Fact>
    Public Sub NumericTextBoxBoundOnTextRoundTripsDecimalAndNull()
        Dim t As New DataTable()
        t.Columns.Add("Amount", GetType(Decimal))
        t.Rows.Add(12.5D)
        t.Rows.Add(DBNull.Value)
        Using f As New Form()
            Dim bs As New BindingSource(t, Nothing)
            Dim b As NumericTextBox = Box(NumericTextBox.NegativeSignType.TRAILING)
            f.Controls.Add(b)
            ' The binding is on Text with formatting on, and the form must be shown before the
            ' binding pushes the row value into the box.
            b.DataBindings.Add(New Binding("Text", bs, "Amount", True))
            f.Show()
            Assert.Equal("12.50", b.Text)
            Assert.Equal(12.5D, b.Value)
            b.Value = -1234.25D
            b.DataBindings(0).WriteValue()
            Assert.Equal(-1234.25D, t.Rows(0)("Amount"))
            ' Moving to the null row shows empty text and Value 0. Writing back stores DBNull
            ' rather than zero, so empty text maps to a null column.
            bs.Position = 1
            Assert.Equal("", b.Text)
            Assert.Equal(0D, b.Value)
            b.DataBindings(0).WriteValue()
            Assert.Equal(DBNull.Value, t.Rows(1)("Amount"))
        End Using
    End Sub

    <Fact>
    Public Sub GroupBoxExtSelectedValueFollowsAndChecksItsOptions()
        Dim t As New DataTable()
        t.Columns.Add("Opt", GetType(String))
        t.Rows.Add("N")
        Using f As New Form()
            Dim g As New GroupBoxExt()
            Dim y As New RadioButtonExt() With {.Value = "Y"}
            Dim n As New RadioButtonExt() With {.Value = "N"}
            g.Controls.Add(y)
            g.Controls.Add(n)
            f.Controls.Add(g)
            Dim raised As Object = Nothing
            AddHandler g.OnSelectedValueChanged, Sub(v) raised = v
            ' OnPropertyChanged pushes SelectedValue into the row as soon as a radio button
            ' changes.
            g.DataBindings.Add(New Binding("SelectedValue", t, "Opt", True, DataSourceUpdateMode.OnPropertyChanged))
            f.Show()
            ' The bound "N" checks the option whose Value is "N" and raises OnSelectedValueChanged
            ' with it. Checking "Y" then unchecks "N", updates SelectedValue and writes "Y" to the
            ' row.
            Assert.True(n.Checked)
            Assert.Equal("N", raised)
            y.Checked = True
            Assert.Equal("Y", g.SelectedValue)
            Assert.Equal("Y", raised)
            Assert.False(n.Checked)
            Assert.Equal("Y", t.Rows(0)("Opt"))
            ' DBNull unchecks both options, and SelectedValue then reads Nothing.
            g.SelectedValue = DBNull.Value
            Assert.False(y.Checked Or n.Checked)
            Assert.Null(g.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub CollapsablePanelCollapsesToItsHeadingAndExpandsBack()
        Dim p As New CollapsablePanel() With {.Height = 200}
        ' Collapsing shrinks the panel to its header height, and expanding restores the 200 it had
        ' before.
        p.IsCollapsed = True
        Assert.Equal(p.HeaderHeight, p.Height)
        p.IsCollapsed = False
        Assert.Equal(200, p.Height)
    End Sub

End Class
