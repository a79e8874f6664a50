''' <summary>
''' Shows a four-stage transfer status window, titled in English when the application language is
''' English. Callers set each bar's maximum with SetProgressBar and then advance bars one at a time
''' with IncreaseProgressBar, so the maxima should be set before any increments.
''' </summary>
Public Class frmEFStatus

    Private Sub frmEFStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only the English case is handled, so for any other language the captions set in the
        ' designer remain.
        If modUtilities.AppInfo.Language = modUtilities.EngLang Then

            Me.Text = "Internet Electronic Transfer"
            lblCon.Text = "Connecting"
            lblComp.Text = "Compiling Info."
            lblTrans.Text = "Transmiting Data"
            lblConf.Text = "Confirmming"

        End If

    End Sub

    ''' <summary>
    ''' The arguments map in order to bars 1 to 4.
    ''' </summary>
    Public Sub SetProgressBar(ByVal MaxPB1 As Integer, ByVal MaxPB2 As Integer, ByVal MaxPB3 As Integer, ByVal MaxPB4 As Integer)

        Me.ProgressBar1.Maximum = MaxPB1
        Me.ProgressBar2.Maximum = MaxPB2
        Me.ProgressBar3.Maximum = MaxPB3
        Me.ProgressBar4.Maximum = MaxPB4

    End Sub

    ''' <summary>
    ''' PBNum selects bar 1 to 4; any other value does nothing, and Increment keeps each bar's value
    ''' within its maximum.
    ''' </summary>
    Public Sub IncreaseProgressBar(ByVal PBNum As Integer, ByVal Increment As Integer)

        Select Case PBNum

            Case 1

                Me.ProgressBar1.Increment(Increment)

            Case 2

                Me.ProgressBar2.Increment(Increment)

            Case 3

                Me.ProgressBar3.Increment(Increment)

            Case 4

                Me.ProgressBar4.Increment(Increment)

        End Select

    End Sub

End Class
