''' <summary>
''' Job 2: search a ROM.
''' </summary>
Public Class SearchTest
    Inherits ProgramTest

    <Fact>
    Public Sub ChosenImageShowsAndItsPlaylistBecomesTheSlots()
        Dim image = ImageWithPlaylist(0)
        Main.Show()

        ' The Open dialog is answered by typing the image path into its editable combo box and
        ' clicking Open.
        Answering(Sub() Main.Button0_SearchPath.PerformClick(), {"Open"}, {image})

        Assert.Equal(image, Main.ComboBox0_path.Text)
        Assert.Equal("4,096", Main.TextBox0_SoundROMSize.Text)
        Assert.Equal("12", Main.TextBox0_Sentences.Text)
        Assert.Equal("34", Main.TextBox0_Phrases.Text)
        ' The PlayList file beside the image becomes the slot's playlist.txt unchanged, and its
        ' VOLUME_CH1 0x67 shows as -12.0db.
        Assert.Equal(PlaylistLines, File.ReadAllLines(InFolder("tools\Custom\Demo0\playlist.txt"), ShiftJis))
        Assert.Equal("1,2,3", Main.TextBox0_Playlist_CH0.Text)
        Assert.Equal("-12.0db", Main.Combobox0_SelectVol_CH1.Text)
    End Sub

    <Fact>
    Public Sub ImageWithoutPlaylistShowsTheError()
        Dim image = MakeImage("ROMImage\lone.bin", 4096, 1700000000, 12, 34)
        Main.Show()

        ' The second dialog, the error, gets OK with nothing typed, and the trailer is still read.
        Dim said = Answering(Sub() Main.Button0_SearchPath.PerformClick(), {"Open", "OK"}, {image, Nothing})

        Assert.Contains("No playlist", said(1))
        Assert.Equal("12", Main.TextBox0_Sentences.Text)
        Assert.False(File.Exists(InFolder("tools\Custom\Demo0\playlist.txt")))
    End Sub
End Class
