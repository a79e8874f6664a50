Imports System.Globalization

''' <summary>
''' A modal date picker. OpenCalendar starts on the date in the text (or in the given year) and
''' returns the picked date as MM/dd/yyyy; a cancel returns the text unchanged.
''' </summary>
Public Class Calendar
    Private ReadOnly theYear As Integer

    Public Sub New(ByVal Year As Integer)
        theYear = Year
    End Sub

    Public Function OpenCalendar(ByVal CurrentText As String, ByVal Owner As IWin32Window) As String
        Dim start As Date
        If Not Date.TryParse(CurrentText, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, start) Then
            start = If(Today.Year = theYear, Today, New Date(theYear, 1, 1))
        End If
        Using dlg As New Form(), cal As New MonthCalendar(), ok As New Button(), cancel As New Button()
            dlg.Text = "Calendar"
            dlg.FormBorderStyle = FormBorderStyle.FixedDialog
            dlg.StartPosition = FormStartPosition.CenterParent
            dlg.MinimizeBox = False
            dlg.MaximizeBox = False
            dlg.ShowInTaskbar = False
            ' Mono draws the day grid only once a font is set on the control.
            cal.Font = New Font(cal.Font.FontFamily, 8.0F)
            cal.MaxSelectionCount = 1
            cal.SetDate(start)
            cal.Location = New Point(8, 8)
            dlg.Controls.Add(cal)
            ok.Text = "OK"
            ok.DialogResult = DialogResult.OK
            cancel.Text = "Cancel"
            cancel.DialogResult = DialogResult.Cancel
            ok.SetBounds(8, cal.Bottom + 8, 80, 25)
            cancel.SetBounds(96, cal.Bottom + 8, 80, 25)
            dlg.Controls.AddRange(New Control() {ok, cancel})
            dlg.AcceptButton = ok
            dlg.CancelButton = cancel
            dlg.ClientSize = New Size(Math.Max(cal.Right, cancel.Right) + 8, cancel.Bottom + 8)
            AddHandler cal.DateSelected, Sub() dlg.DialogResult = DialogResult.OK
            If dlg.ShowDialog(Owner) <> DialogResult.OK Then Return CurrentText
            Return cal.SelectionStart.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
        End Using
    End Function
End Class
