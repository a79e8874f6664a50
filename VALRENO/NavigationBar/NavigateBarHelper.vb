Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Namespace NavigationBar
''' <summary>
''' Holds the palette of a navigation bar item: four gradient stops (begin, middle top, middle end,
''' end) for each of the normal, mouse-over and selected looks, and paints them.
''' </summary>
Public Class NavigateBarHelper

    Private theColors(2, 3) As Color

    ''' <summary>
    ''' The 36 integers are red, green and blue for the four stops, given in order for the normal,
    ''' mouse-over and selected looks.
    ''' </summary>
    Public Sub New(ByVal ParamArray rgb() As Integer)
        For i As Integer = 0 To 11
            theColors(i \ 4, i Mod 4) = Color.FromArgb(rgb(i * 3), rgb(i * 3 + 1), rgb(i * 3 + 2))
        Next
    End Sub

    ''' <summary>
    ''' Paints the look straight onto the control: the upper half from begin to middle top, the
    ''' lower half from middle end to end.
    ''' </summary>
    Public Sub PaintGradientBack(ByVal ctl As Control, ByVal parPaintType As NavigateBar.PaintType)
        If ctl.Width <= 0 Or ctl.Height <= 0 Then Exit Sub
        Dim look As Integer = CInt(parPaintType)
        Dim half As Integer = ctl.Height \ 2
        Using g As Graphics = ctl.CreateGraphics()
            Dim top As New Rectangle(0, 0, ctl.Width, Math.Max(half, 1))
            Dim bottom As New Rectangle(0, half, ctl.Width, Math.Max(ctl.Height - half, 1))
            Using b As New LinearGradientBrush(top, theColors(look, 0), theColors(look, 1), LinearGradientMode.Vertical)
                g.FillRectangle(b, top)
            End Using
            Using b As New LinearGradientBrush(bottom, theColors(look, 2), theColors(look, 3), LinearGradientMode.Vertical)
                g.FillRectangle(b, bottom)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' A grey copy of the image, drawn for a disabled item.
    ''' </summary>
    Public Function ConvertToGrayscale(ByVal source As Image) As Image
        Dim result As New Bitmap(source.Width, source.Height)
        Dim matrix As New ColorMatrix(New Single()() { _
            New Single() {0.3F, 0.3F, 0.3F, 0, 0}, _
            New Single() {0.59F, 0.59F, 0.59F, 0, 0}, _
            New Single() {0.11F, 0.11F, 0.11F, 0, 0}, _
            New Single() {0, 0, 0, 1, 0}, _
            New Single() {0, 0, 0, 0, 1}})
        Using g As Graphics = Graphics.FromImage(result), attributes As New ImageAttributes()
            attributes.SetColorMatrix(matrix)
            g.DrawImage(source, New Rectangle(0, 0, source.Width, source.Height), 0, 0, source.Width, source.Height, GraphicsUnit.Pixel, attributes)
        End Using
        Return result
    End Function

End Class
End Namespace
