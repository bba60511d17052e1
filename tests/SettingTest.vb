''' <summary>
''' Job 7: mode settings.
''' </summary>
Public Class SettingTest
    Inherits ProgramTest

    <Fact>
    Public Sub ChosenModesAreSavedIntoThePlaylist()
        CustomSlot(5)
        Main.Show()

        ' The window loads the slot's playlist.txt. STOP 0 maps to Immediately, PAUSE_CH1 1 to
        ' After Current Phrase, 0xFE to 254 time, 3 to "  3 time", and SPEED 90 to " 90%".
        Main.Button5_Setting.PerformClick()
        Dim window = Windows.parameter
        Assert.Equal("Demo5", window.Vol_Demo.Text)
        Assert.Equal({"Immediately", "After Current Phrase", "254 time", "  3 time", " 90%"},
                     {window.Combobox_SelectStopMode_CH0.Text, window.Combobox_SelectPauseMode_CH1.Text, window.Combobox_SelectRepeat_CH0.Text, window.Combobox_SelectRepeat_CH1.Text, window.Combobox_SelectSpeed_CH0.Text})
        window.Combobox_SelectStopMode_CH0.SelectedItem = "After Current Phrase"
        window.Combobox_SelectMuteMode_CH0.SelectedItem = "Immediately"
        window.Combobox_SelectRepeat_CH1.SelectedItem = "forever"
        window.Combobox_SelectSpeed_CH0.SelectedItem = "125%(Fast)"
        window.Button_SaveSetting.PerformClick()

        ' Save must rewrite only the four changed lines, each to the value its description maps
        ' to. Every other line, the Japanese comment among them, stays as it was.
        Dim expected = PlaylistLines.Select(Function(l) l.Replace("STOP_TYPE_CH0,0", "STOP_TYPE_CH0,1").Replace("MUTE_TYPE_CH0,1", "MUTE_TYPE_CH0,0").Replace("REPEAT_CH1,3", "REPEAT_CH1,0xFF").Replace("SPEED,90", "SPEED,125"))
        Assert.Equal(expected, File.ReadAllLines(InFolder("tools\Custom\Demo5\playlist.txt"), ShiftJis))
    End Sub

    <Fact>
    Public Sub CloseDropsTheChanges()
        CustomSlot(5)
        Main.Show()
        Main.Button5_Setting.PerformClick()

        Windows.parameter.Combobox_SelectSpeed_CH0.SelectedItem = "125%(Fast)"
        ' Cancel_volume closes without saving, so the file stays line for line as CustomSlot wrote
        ' it.
        Windows.parameter.Cancel_volume.PerformClick()

        Assert.Equal(PlaylistLines, File.ReadAllLines(InFolder("tools\Custom\Demo5\playlist.txt"), ShiftJis))
    End Sub

    <Fact>
    Public Sub SlotWithoutCustomPlaylistIsRefused()
        Main.Show()

        ' No custom slot is made for slot 0 here, so the button is refused with one dialog and the
        ' settings window stays hidden.
        Dim said = Answering(Sub() Main.Button0_Setting.PerformClick(), {"OK"})

        Assert.Contains("Demo0 is not set custom SoundROM.", said.Single())
        Assert.False(Windows.parameter.Visible)
    End Sub
End Class
