Imports System.ComponentModel

''' <summary>
''' A panel whose background is a gradient from BackColor to BackColor2, in the direction of
''' GradientMode. None (or a BackgroundImage) paints as a plain panel.
''' </summary>
Public Class CustomPanel
    Inherits System.Windows.Forms.Panel

    Private theBackColor2 As Color = Color.White
    Private theGradientMode As LinearGradientMode = LinearGradientMode.None

    Public Sub New()
        MyBase.New()
        Me.DoubleBuffered = True
        Me.ResizeRedraw = True
    End Sub

    <Category("Appearance"), Description("The end colour of the gradient.")> _
    Public Property BackColor2() As Color
        Get
            Return theBackColor2
        End Get
        Set(ByVal value As Color)
            theBackColor2 = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance"), Description("The direction of the gradient.")> _
    Public Property GradientMode() As LinearGradientMode
        Get
            Return theGradientMode
        End Get
        Set(ByVal value As LinearGradientMode)
            theGradientMode = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        If theGradientMode = LinearGradientMode.None Or Me.BackgroundImage IsNot Nothing Or Me.Width = 0 Or Me.Height = 0 Then
            MyBase.OnPaintBackground(e)
            Exit Sub
        End If
        ' VALRENO.LinearGradientMode lists the four directions in Drawing2D's order, plus None.
        Using b As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Me.BackColor, theBackColor2, CType(theGradientMode, Drawing2D.LinearGradientMode))
            e.Graphics.FillRectangle(b, Me.ClientRectangle)
        End Using
    End Sub

End Class
