' What the player does, tested through the default instances that Form1, Leiste and Playlist use in the program.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new FormTests for every test, and Dispose closes the default forms, so a
    ''' closed and disposed form is replaced by a fresh default instance when the next test reads
    ''' it.
    ''' </summary>
    Private ReadOnly main As SimuPlayer.Form1 = SimuPlayer.My.MyProject.Forms.Form1
    Private ReadOnly tempFiles As New List(Of String)

    Public Sub New()
        ' Shown because PerformClick raises Click only on a button that can be selected, and that
        ' needs its form to be visible.
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SimuPlayer.My.MyProject.Forms.Leiste.Close()
        SimuPlayer.My.MyProject.Forms.Playlist.Close()
        main.Close()
        For Each file As String In tempFiles
            IO.File.Delete(file)
        Next
    End Sub

    ' Lets the forms' timers tick for the given seconds.
    Private Shared Sub Pump(ByVal seconds As Double)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do While clock.Elapsed.TotalSeconds < seconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' A silent 8 kHz, 8-bit mono PCM .wav file of the given length.
    Private Function MakeWav(ByVal seconds As Integer) As String
        Dim file As String = IO.Path.GetTempFileName()
        tempFiles.Add(file)
        Using w As New IO.BinaryWriter(IO.File.Create(file))
            w.Write("RIFF".ToCharArray())
            ' The RIFF size counts all bytes after this field: 36 bytes of header from WAVE
            ' through the data size, plus 8000 a second, for example 40036 for 5 s.
            w.Write(36 + 8000 * seconds)
            w.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk is 16 bytes: format 1 (PCM, the only one the stub times), one channel,
            ' 8000 samples and 8000 bytes a second, block align 1, and 8 bits a sample.
            w.Write(16)
            w.Write(CShort(1))
            w.Write(CShort(1))
            w.Write(8000)
            w.Write(8000)
            w.Write(CShort(1))
            w.Write(CShort(8))
            w.Write("data".ToCharArray())
            w.Write(8000 * seconds)
            ' Unsigned 8-bit samples of 128 sit at the midpoint. The stub divides this data size
            ' by the byte rate, 40000 / 8000 = 5 s for MakeWav(5).
            w.Write(Enumerable.Repeat(CByte(128), 8000 * seconds).ToArray())
        End Using
        Return file
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SimuPlayer.exe")
        ' Runs the built program as its own process under mono; if it is still running after 4 s,
        ' it counts as started without a crash.
        Using program As Process = Process.Start("mono", """" & exe & """")
            Pump(4)
            Assert.False(program.HasExited)
            program.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub PlayShowsTitleTimeAndProgressUntilStopped()
        ' Nothing is selected yet, so this click must set the warning instead of playing.
        main.Button2.PerformClick()
        Assert.Equal("Bitte wähle zuerst einen Titel aus!", main.ErrorProvider1.GetError(main.Button2))

        main.ListView1.Items.Add(New ListViewItem(New String() {"", "Testlied", MakeWav(5)}))
        main.ListView1.Items(0).Selected = True
        main.Button2.PerformClick()
        ' Gives Timer1 time to tick. Because it shows the whole seconds of the last tick, the bar
        ' is expected between 1 and 2 rather than at exactly 2.
        Pump(2.1)

        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, main.Radio.playState)
        Assert.Equal("Testlied", main.Label4.Text)
        Assert.Equal(5, main.ProgressBar1.Maximum)
        Assert.InRange(main.ProgressBar1.Value, 1, 2)
        ' The expected text is built from the bar's own value, which works while one digit follows
        ' 00:00:0, that is, below 10 s.
        Assert.Equal("00:00:0" & main.ProgressBar1.Value & " / 00:00:05", main.Label1.Text)

        main.Button3.PerformClick()
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, main.Radio.playState)
    End Sub

    <Fact>
    Public Sub LeisteMirrorsTheMainWindowAndIsHiddenAgain()
        Dim leiste As SimuPlayer.Leiste = SimuPlayer.My.MyProject.Forms.Leiste
        main.Timer1.Enabled = False ' keeps the values below, as nothing plays
        main.Label4.Text = "Testlied"
        main.Label1.Text = "00:00:02 / 00:00:05"
        main.ProgressBar1.Maximum = 5
        main.ProgressBar1.Value = 2

        ' Pumped so that Leiste, once shown, can take over the title, time and bar values set
        ' above.
        main.Button5.PerformClick()
        Pump(1.2)

        Assert.True(leiste.Visible)
        Assert.True(leiste.TopMost)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width, leiste.Width)
        Assert.Equal("Jetzt Läuft: Testlied", leiste.playing.Text)
        Assert.InRange(leiste.playing.PreferredWidth, 1, leiste.playing.Width)
        Assert.Equal("00:00:02 / 00:00:05", leiste.playtime.Text)
        Assert.Equal(Drawing.Color.White, leiste.playing.ForeColor)
        Assert.Equal(5, leiste.ProgressBar1.Maximum)
        Assert.Equal(2, leiste.ProgressBar1.Value)

        main.Button5.PerformClick()
        Assert.False(leiste.Visible)
    End Sub

    <Fact>
    Public Sub SavedPlaylistLoadsBackWithItsMarks()
        Dim file As String = IO.Path.GetTempFileName()
        tempFiles.Add(file)
        main.ListView1.Items.Add(New ListViewItem(New String() {"PLAY", "Eins", "/musik/eins.wav"}))
        main.ListView1.Items.Add(New ListViewItem(New String() {"", "Zwei", "/musik/zwei.mp3"}))

        main.SaveListViewItems(main.ListView1, file)
        main.ListView1.Items.Clear()
        main.LoadListViewItems(main.ListView1, file)

        Assert.Equal(2, main.ListView1.Items.Count)
        Assert.Equal({"PLAY", "Eins", "/musik/eins.wav"}, From s As ListViewItem.ListViewSubItem In main.ListView1.Items(0).SubItems Select s.Text)
        Assert.Equal({"", "Zwei", "/musik/zwei.mp3"}, From s As ListViewItem.ListViewSubItem In main.ListView1.Items(1).SubItems Select s.Text)
    End Sub

    <Fact>
    Public Sub PlaylistDialogRefusesAnEmptyListAndWorkWhilePlaying()
        Dim dialog As SimuPlayer.Playlist = SimuPlayer.My.MyProject.Forms.Playlist
        main.Button4.PerformClick()
        ' With the list still empty, saving must refuse; the dialog reports through the main
        ' form's ErrorProvider1.
        dialog.Button1.PerformClick()
        Assert.Equal("Sry, Nichts zum Speichern Vorhanden...", main.ErrorProvider1.GetError(dialog.Button1))

        ' Setting URL starts the stub's clock, so the dialog's clicks below happen while playing.
        main.Radio.URL = MakeWav(5)
        dialog.Button1.PerformClick()
        dialog.Button2.PerformClick()
        Assert.False(dialog.Button1.Enabled)
        Assert.False(dialog.Button2.Enabled)
        Assert.Equal("Bitte beende vorher die Wiedergabe!", main.ErrorProvider1.GetError(dialog.Button1))
        Assert.Equal("Bitte beende vorher die Wiedergabe!", main.ErrorProvider1.GetError(dialog.Button2))

        ' Stopping must re-enable the dialog at once, with no pumping, while the empty list still
        ' blocks saving.
        main.Button3.PerformClick()
        Assert.True(dialog.Button2.Enabled)
        dialog.Button1.PerformClick()
        Assert.Equal("Sry, Nichts zum Speichern Vorhanden...", main.ErrorProvider1.GetError(dialog.Button1))

        dialog.Button3.PerformClick()
        Assert.False(dialog.Visible)
    End Sub
End Class
