''' <summary>
''' A small modeless window with a caption, a description line and a bar. Set progressMax, call
''' InitializeProgress and Show, then IncreaseProgress once per step; Close ends it.
''' </summary>
Public Class ProgressBar
    Inherits Form

    Private ReadOnly lblDesc As New Label()
    Private ReadOnly bar As New Windows.Forms.ProgressBar()

    Public Sub New(ByVal Caption As String, ByVal Min As Integer, ByVal Max As Integer, ByVal StepSize As Integer)
        Text = Caption
        FormBorderStyle = FormBorderStyle.FixedDialog
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 70)
        lblDesc.SetBounds(10, 8, 340, 20)
        lblDesc.Text = Caption
        bar.SetBounds(10, 34, 340, 22)
        bar.Minimum = Min
        bar.Maximum = Max
        bar.Step = StepSize
        Controls.Add(lblDesc)
        Controls.Add(bar)
    End Sub

    Public Property progressMax() As Integer
        Get
            Return bar.Maximum
        End Get
        Set(ByVal value As Integer)
            bar.Maximum = Math.Max(value, bar.Minimum)
        End Set
    End Property

    Public Property progressDesc() As String
        Get
            Return lblDesc.Text
        End Get
        Set(ByVal value As String)
            lblDesc.Text = value
            lblDesc.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Puts the bar back at its start.
    ''' </summary>
    Public Sub InitializeProgress()
        bar.Value = bar.Minimum
    End Sub

    ''' <summary>
    ''' One step on, never past the end; the window is repainted at once, since the work that
    ''' calls it keeps the message loop busy.
    ''' </summary>
    Public Sub IncreaseProgress()
        bar.Value = Math.Min(bar.Value + bar.Step, bar.Maximum)
        Refresh()
        Application.DoEvents()
    End Sub
End Class
