''' <summary>
''' A full-width, always-on-top strip pinned to the top-left corner of the screen that mirrors the
''' now-playing state of Form1. Load places it and starts Timer1. Each tick then copies the title,
''' play time and progress from Form1's controls, so the strip lags Form1 by at most one timer
''' interval.
''' </summary>
Public Class Leiste

    Private Sub Leiste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Width = My.Computer.Screen.WorkingArea.Width
        Me.Location = New Point(0, 0)

        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The width is read again on every tick so the strip and its progress bar follow changes
        ' in the screen's working area after load.
        Dim screenWidth As Integer = My.Computer.Screen.WorkingArea.Width
        Me.Width = screenWidth

        playing.AutoSize = False
        playing.TextAlign = ContentAlignment.MiddleCenter
        playtime.AutoSize = False
        playtime.TextAlign = ContentAlignment.MiddleCenter
        live.AutoSize = False
        live.TextAlign = ContentAlignment.MiddleCenter

        playing.ForeColor = My.Settings.leiste_color
        playtime.ForeColor = My.Settings.leiste_color

        ' Form1.Label4 and Label1 are read as the source of the title and time, so the strip shows
        ' whatever those labels hold.
        playing.Text = "Jetzt Läuft: " & Form1.Label4.Text
        playtime.Text = Form1.Label1.Text

        ' Maximum is copied before Value so that a Value above the old Maximum is not assigned to
        ' the bar out of range.
        ProgressBar1.Maximum = Form1.ProgressBar1.Maximum
        ProgressBar1.Value = Form1.ProgressBar1.Value
        ProgressBar1.Width = screenWidth
    End Sub
End Class
