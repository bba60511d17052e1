''' <summary>
''' Job 3: choose a ROM from the slot's list.
''' </summary>
Public Class ChooseTest
    Inherits ProgramTest

    <Fact>
    Public Sub PresetShowsItsVolumesAndInfo()
        ' PresetSlot turns VOLUME_CH1 0x67 into 0x13 and makes a 2048-byte image with 5 sentences
        ' and 6 phrases, which the asserts below expect as -54.0db, 2,048, 5 and 6.
        PresetSlot(2, "Preset2")
        Main.Show()

        Main.ComboBox2_path.SelectedItem = "Preset2"

        Assert.Equal("Preset2", Main.TextBox2_playlist_CH0.Text)
        Assert.Equal("-54.0db", Main.Combobox2_SelectVol_CH1.Text)
        Assert.Equal("2,048", Main.TextBox2_SoundROMSize.Text)
        Assert.Equal("5", Main.TextBox2_Sentences.Text)
        Assert.Equal("6", Main.TextBox2_Phrases.Text)
    End Sub

    <Fact>
    Public Sub DashesClearTheSlotAndAMissingImageIsSaid()
        Dim image = CustomSlot(1)
        ' Only the image is deleted, so its PlayList file and playlist.txt remain. Choosing the
        ' path again still fills the playlist but shows no SoundROM and no size.
        File.Delete(image)
        Main.Show()

        Main.ComboBox1_path.SelectedItem = "-----"
        Assert.Equal("-----", Main.TextBox1_playlist_CH0.Text)
        Assert.Equal("-----", Main.Combobox1_SelectVol_CH0.Text)
        Assert.Equal("", Main.TextBox1_TimeStamp.Text)

        Main.ComboBox1_path.SelectedItem = image
        Assert.Equal("1,2,3", Main.TextBox1_playlist_CH0.Text)
        Assert.Equal("--- No SoundROM ---", Main.TextBox1_TimeStamp.Text)
        Assert.Equal("", Main.TextBox1_SoundROMSize.Text)
    End Sub
End Class
