''' <summary>
''' Job 6: edit a playlist.
''' </summary>
Public Class PlaylistTest
    Inherits ProgramTest

    <Fact>
    Public Sub EditedChannelIsSetBackAndSaved()
        CustomSlot(4)
        Main.Show()

        Main.Button4_SetPlaylist.PerformClick()
        ' Windows gives the default set_playlist instance, the one the main window's button must
        ' have shown.
        Dim window = Windows.set_playlist
        Assert.True(window.Visible)
        Assert.Equal("Demo4", window.Playlist_Demo.Text)
        Assert.Equal("1,2,3", window.TextBox_playlist.Text)
        ' Choosing CH1 fires SelectedIndexChanged, which reloads the edit box from the slot's CH1
        ' box, giving PlaylistLines' 4,5.
        window.ComboBox_set_playlist_ch.SelectedItem = "CH1"
        Assert.Equal("4,5", window.TextBox_playlist.Text)
        window.TextBox_playlist.Text = "5,4,3"
        window.Button_SetPlaylist.PerformClick()
        ' Set writes only the chosen channel's box in the main window, and the file changes only
        ' when the slot's Save runs.
        Assert.Equal("5,4,3", Main.TextBox4_playlist_CH1.Text)
        Assert.Equal("1,2,3", Main.TextBox4_playlist_CH0.Text)

        Main.Button4_SavePath.PerformClick()
        Assert.Contains("PLAY_LIST_CH1,5,4,3", File.ReadAllLines(InFolder("tools\Custom\Demo4\playlist.txt")))
    End Sub

    <Fact>
    Public Sub EmptyAndPresetSlotsAreRefused()
        PresetSlot(2, "Preset2")
        SaveInConfig(2, "Preset2")
        Main.Show()

        ' Slot 0 has no path and slot 2 names a preset, so each click is refused with one OK
        ' dialog and the edit window stays hidden.
        Dim said = Answering(Sub()
                                 Main.Button0_SetPlaylist.PerformClick()
                                 Main.Button2_SetPlaylist.PerformClick()
                             End Sub, {"OK", "OK"})

        Assert.Contains("Please set SoundROM at first.", said(0))
        Assert.Contains("Preset playlist cannot be modified.", said(1))
        Assert.False(Windows.set_playlist.Visible)
    End Sub
End Class
