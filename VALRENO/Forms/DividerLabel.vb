Imports System.ComponentModel

Namespace Forms
''' <summary>
''' A label drawn as a horizontal rule across its width, centred in its height.
''' </summary>
Public Class DividerLabel
    Inherits System.Windows.Forms.Label

    ''' <summary>
    ''' Solid and Dash use a pen in LineColor and LineWidth. Other3D ignores both and draws a border
    ''' in Line3DStyle instead.
    ''' </summary>
    Public Enum LineStyleTypes
        Solid
        Dash
        Other3D
    End Enum

    Private theLineStyle As LineStyleTypes = LineStyleTypes.Solid
    Private theLine3DStyle As Border3DStyle = Border3DStyle.Etched
    Private theLineColor As Color = Color.Black
    Private theLineWidth As Integer = 1
    Private theSpacing As Integer = 0

    <Category("Line")> Public Property LineStyle() As LineStyleTypes
        Get
            Return theLineStyle
        End Get
        Set(ByVal value As LineStyleTypes)
            theLineStyle = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The border style used when LineStyle is Other3D.
    ''' </summary>
    <Category("Line")> Public Property Line3DStyle() As Border3DStyle
        Get
            Return theLine3DStyle
        End Get
        Set(ByVal value As Border3DStyle)
            theLine3DStyle = value
            Invalidate()
        End Set
    End Property

    <Category("Line")> Public Property LineColor() As Color
        Get
            Return theLineColor
        End Get
        Set(ByVal value As Color)
            theLineColor = value
            Invalidate()
        End Set
    End Property

    <Category("Line")> Public Property LineWidth() As Integer
        Get
            Return theLineWidth
        End Get
        Set(ByVal value As Integer)
            theLineWidth = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Space between the text and the line.
    ''' </summary>
    <Category("Line")> Public Property Spacing() As Integer
        Get
            Return theSpacing
        End Get
        Set(ByVal value As Integer)
            theSpacing = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The base draws the text first, and the line is then drawn to its right.
        MyBase.OnPaint(e)
        Dim x As Integer = 0
        If Me.Text.Length > 0 Then
            ' The line starts after the measured text plus Spacing. With no text it starts at 0,
            ' and Spacing has no effect.
            x = CInt(e.Graphics.MeasureString(Me.Text, Me.Font).Width) + theSpacing
        End If
        ' Integer division puts the line at mid-height, so a height of 15 gives 7.
        Dim y As Integer = Me.Height \ 2
        If theLineStyle = LineStyleTypes.Other3D Then
            ' A two-pixel band from y - 1 with only its top and bottom edges drawn, so the two
            ' edges form the 3D line.
            ControlPaint.DrawBorder3D(e.Graphics, New Rectangle(x, y - 1, Me.Width - x, 2), theLine3DStyle, Border3DSide.Top Or Border3DSide.Bottom)
        Else
            Using p As New Pen(theLineColor, theLineWidth)
                If theLineStyle = LineStyleTypes.Dash Then p.DashStyle = Drawing2D.DashStyle.Dash
                ' The pen line runs from x to the right edge. Dash changes only the pen's dash
                ' pattern, not the extent of the line.
                e.Graphics.DrawLine(p, x, y, Me.Width, y)
            End Using
        End If
    End Sub

End Class
End Namespace
