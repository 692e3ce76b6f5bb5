''' <summary>
''' A small dialog that saves Form1's playlist to a .sppl file or replaces it from one, using
''' Form1's SaveListViewItems and LoadListViewItems. Both actions are refused while Form1.Radio is
''' playing. The refused button is disabled and flagged through Form1.ErrorProvider1. A
''' PlayStateChange handler, attached on load and detached on close, enables both buttons again once
''' playback stops.
''' </summary>
Public Class Playlist

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A disabled button cannot be clicked again, so only Radio_PlayStateChange brings it back.
        If Form1.Radio.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            Button1.Enabled = False
            Form1.ErrorProvider1.SetError(Button1, "Bitte beende vorher die Wiedergabe!")
        Else
            ' An empty list shows a message but leaves the button enabled, so a save can be tried
            ' again after items are added.
            If Form1.ListView1.Items.Count = 0 Then
                Form1.ErrorProvider1.SetError(Button1, "Sry, Nichts zum Speichern Vorhanden...")
            Else
                ' Before saving, each selected item gets "PLAY" as its first column text, so that
                ' marker is written into the file.
                For Each i As ListViewItem In Form1.ListView1.SelectedItems
                    i.SubItems(0).Text = "PLAY"
                Next
                ' Clears any earlier error, such as one left from an empty list or from playback.
                Form1.ErrorProvider1.SetError(Button1, Nothing)
                Button1.Enabled = True
                SaveFileDialog1.Filter = "SimuPlayer Playlist|*.sppl"
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Form1.SaveListViewItems(Form1.ListView1, SaveFileDialog1.FileName)
                    Me.Close()
                End If
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Form1.Radio.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            Button2.Enabled = False
            Form1.ErrorProvider1.SetError(Button2, "Bitte beende vorher die Wiedergabe!")
        Else
            Button2.Enabled = True
            OpenFileDialog1.Filter = "SimuPlayer Playlist|*.sppl"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Clearing first makes the loaded file replace the current list rather than append
                ' to it.
                Form1.ListView1.Items.Clear()
                Form1.LoadListViewItems(Form1.ListView1, OpenFileDialog1.FileName)
                Me.Close()
            End If
        End If
    End Sub

    ' The buttons that were disabled while Radio was playing work again once it has stopped.
    Private Sub Radio_PlayStateChange(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent)
        If e.newState <> WMPLib.WMPPlayState.wmppsPlaying Then
            Button1.Enabled = True
            Button2.Enabled = True
        End If
    End Sub

    Private Sub Playlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This handler is attached to Form1's player, which outlives this dialog. It is removed
        ' again in FormClosed.
        AddHandler Form1.Radio.PlayStateChange, AddressOf Radio_PlayStateChange
    End Sub

    Private Sub Playlist_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Without this, each reopening of the dialog would leave another handler attached to Radio
        ' for a closed form.
        RemoveHandler Form1.Radio.PlayStateChange, AddressOf Radio_PlayStateChange
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

End Class
