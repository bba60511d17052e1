''' <summary>
''' Job 4: save the slot.
''' </summary>
Public Class SaveTest
    Inherits ProgramTest

    ''' <summary>
    ''' Search fills slot 0 from the image's PlayList file. After Save, - 3.0db for CH0 must appear
    ''' as VOLUME_CH0,0x79, with DIPSW_LANG and ROM_ADRS rewritten for slot 0, and lines seven
    ''' onward kept.
    ''' </summary>
    <Fact>
    Public Sub ConfigAndPlaylistAreRewrittenFromTheScreen()
        Dim image = ImageWithPlaylist(0)
        Main.Show()
        Answering(Sub() Main.Button0_SearchPath.PerformClick(), {"Open"}, {image})
        Main.Combobox0_SelectVol_CH0.SelectedItem = "- 3.0db"

        Main.Button0_SavePath.PerformClick()

        Assert.Contains("Demo0: Address=0x00000000=" & image, File.ReadAllLines(InFolder("tools\config.ini")))
        Dim playlist = File.ReadAllLines(InFolder("tools\Custom\Demo0\playlist.txt"), ShiftJis)
        Assert.Equal({"DIPSW_LANG,0", "ROM_ADRS,0x00000000", "PLAY_LIST_CH0,1,2,3", "PLAY_LIST_CH1,4,5", "VOLUME_CH0,0x79", "VOLUME_CH1,0x67"}, playlist.Take(6))
        Assert.Equal(PlaylistLines.Skip(6), playlist.Skip(6))
        Dim info = File.ReadAllLines(InFolder("tools\Custom\Demo0\SoundROM_Info.txt"))
        ' Skip(1) leaves the first line of SoundROM_Info.txt unchecked; 4,096, 12 and 34 are
        ' ImageWithPlaylist's values.
        Assert.Equal({"SoundROMSize,4,096", "Sentences,12", "Phrases,34"}, info.Skip(1))
    End Sub

    <Fact>
    Public Sub PresetSavesIntoThePresetsPlaylist()
        ' For a preset, config.ini stores the preset's name, not a path, and Save rewrites the
        ' preset's own txt, keeping PresetSlot's CH1 0x13.
        PresetSlot(3, "Preset3")
        Main.Show()
        Main.ComboBox3_path.SelectedItem = "Preset3"
        Main.Combobox3_SelectVol_CH0.SelectedItem = "- 1.0db"

        Main.Button3_SavePath.PerformClick()

        Assert.Contains("Demo3: Address=0x00300000=Preset3", File.ReadAllLines(InFolder("tools\config.ini")))
        Dim playlist = File.ReadAllLines(InFolder("tools\Preset\PreDemo3\Preset3.txt"), ShiftJis)
        Assert.Equal({"DIPSW_LANG,3", "ROM_ADRS,0x00300000", "PLAY_LIST_CH0,1,2,3", "PLAY_LIST_CH1,4,5", "VOLUME_CH0,0x7D", "VOLUME_CH1,0x13"}, playlist.Take(6))
    End Sub

    <Fact>
    Public Sub EmptySlotKeepsItsPlaylistAndTheOtherSlots()
        ' Slot 1 has a playlist.txt but no saved path, while slot 2 has one. Saving slot 1 must
        ' change neither.
        File.WriteAllLines(InFolder("tools\Custom\Demo1\playlist.txt"), PlaylistLines, ShiftJis)
        Dim other = InFolder("Demo1\old.bin")
        SaveInConfig(2, other)
        Main.Show()

        Main.Button1_SavePath.PerformClick()

        Assert.Equal(PlaylistLines, File.ReadAllLines(InFolder("tools\Custom\Demo1\playlist.txt"), ShiftJis))
        Assert.Contains("Demo2: Address=0x00200000=" & other, File.ReadAllLines(InFolder("tools\config.ini")))
    End Sub
End Class
