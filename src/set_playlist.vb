''' <summary>
''' Edits one slot's CH0 or CH1 playlist. The slot is the name in Playlist_Demo; the list is taken
''' from, and set back into, the main window's playlist box of that slot, whose Save writes it to
''' the slot's playlist.txt.
''' </summary>
Public Class set_playlist

    Private Sub set_playlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox_set_playlist_ch.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The main window's playlist box for the slot in Playlist_Demo and the chosen channel.
    ''' </summary>
    Private Function Playlist_Box() As TextBox
        Dim demo_number As Integer = Array.IndexOf(SoundROMUpdateTool.ProjectName, Playlist_Demo.Text)
        If ComboBox_set_playlist_ch.Text = "CH1" Then
            Return SoundROMUpdateTool.ArrTextBox_playlist_CH1(demo_number)
        End If
        Return SoundROMUpdateTool.ArrTextBox_playlist_CH0(demo_number)
    End Function

    Public Sub ComboBox_set_playlist_ch_SelectedIndexChanged() Handles ComboBox_set_playlist_ch.SelectedIndexChanged
        TextBox_playlist.Text = Playlist_Box().Text
    End Sub

    Private Sub Button_SetPlaylist_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist.Click
        Playlist_Box().Text = TextBox_playlist.Text
    End Sub

    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub

End Class
