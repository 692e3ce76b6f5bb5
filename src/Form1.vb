''' <summary>
''' Keeps a list of audio files in ListView1 and plays the selected one through the Radio player
''' control, while Timer1 mirrors the position and length on Label1 and ProgressBar1. Each row has
''' three columns: a mark column left blank when files are added, the title (file name without
''' extension) and the full path. Playing reads the title and path back by their indexes, 1 and 2.
''' SaveListViewItems and LoadListViewItems turn the rows into tab-separated lines and back, column
''' for column.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each file As String In OpenFileDialog1.FileNames
                ListView1.Items.Add(New ListViewItem(New String() {"", IO.Path.GetFileNameWithoutExtension(file), file}))
            Next
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListView1.SelectedItems.Count = 0 Then
            ErrorProvider1.SetError(Button2, "Bitte wähle zuerst einen Titel aus!")
        Else
            ' Clears the warning left by an earlier click made with no selection.
            ErrorProvider1.SetError(Button2, Nothing)
            Radio.URL = ListView1.SelectedItems(0).SubItems(2).Text
            Label4.Text = ListView1.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Radio.Ctlcontrols.stop()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Playlist.Show()
    End Sub

    ' The bar has no border or close box, so the same button shows and hides it.
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Leiste.Visible Then
            Leiste.Hide()
        Else
            Leiste.Show()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Whole seconds played and in all; the duration is 0 while it is unknown.
        Dim position As Integer = CInt(Int(Radio.Ctlcontrols.currentPosition))
        Dim duration As Integer = 0
        If Radio.currentMedia IsNot Nothing Then duration = CInt(Int(Radio.currentMedia.duration))
        Label1.Text = TimeSpan.FromSeconds(position).ToString("hh\:mm\:ss") & " / " & TimeSpan.FromSeconds(duration).ToString("hh\:mm\:ss")
        ProgressBar1.Maximum = duration
        ' Clamped because the duration stays 0 while the length is unknown, and a Value above
        ' Maximum would throw; for example, position 7 with duration 0 gives Maximum 0 and Value
        ' 0.
        ProgressBar1.Value = Math.Min(position, duration)
    End Sub

    ' Writes every row, a line a row, with its column texts separated by tabs.
    Public Sub SaveListViewItems(ByVal lv As ListView, ByVal fileName As String)
        Using writer As New IO.StreamWriter(fileName)
            For Each item As ListViewItem In lv.Items
                writer.WriteLine(String.Join(vbTab, From s As ListViewItem.ListViewSubItem In item.SubItems Select s.Text))
            Next
        End Using
    End Sub

    Public Sub LoadListViewItems(ByVal lv As ListView, ByVal fileName As String)
        For Each line As String In IO.File.ReadAllLines(fileName)
            ' Split keeps empty fields, so a blank mark column returns as an empty first subitem
            ' and the title stays at index 1.
            lv.Items.Add(New ListViewItem(Split(line, vbTab)))
        Next
    End Sub

End Class
