''' <summary>
''' Job 11: hand a slot to the additional-ROM window.
''' </summary>
Public Class UpdateROMTest
    Inherits ProgramTest

    <Fact>
    Public Sub SavedSlotIsHandedOver()
        Dim image = CustomSlot(6)
        Main.Show()

        ' GoTo_UpdateROM is called directly with the slot number. The empty list shows that a
        ' saved slot with a playlist opens no dialog.
        Assert.Empty(Answering(Sub() Main.GoTo_UpdateROM(6), {}))

        Dim window = Windows.Additional_SoundROM_Update
        Assert.True(window.Visible)
        Assert.Equal({"Demo6_Update", "6", image}, {window.SoundROM_Demo.Text, window.demo_number_add, window.ExistSoundROM_Path})
        ' Handing over leaves the config's temporary file free for the next Save.
        Main.Button6_SavePath.PerformClick()
        Assert.Contains("Demo6: Address=0x00600000=" & image, File.ReadAllLines(InFolder("tools\config.ini")))
    End Sub

    <Fact>
    Public Sub MissingImageMissingPlaylistAndUnsavedAreRefused()
        Dim image = ImageWithPlaylist(1)
        Dim lone = MakeImage("ROMImage\lone.bin", 4096, 1700000000, 12, 34)
        Main.Show()
        ' Setting Text only puts a path on screen, so nothing is saved. Slot 0 has no path, slot
        ' 2's image lacks a PlayList file, and slot 1's path is unsaved, giving E5001, E5002 and
        ' the save prompt in that order.
        Main.ComboBox1_path.Text = image
        Main.ComboBox2_path.Text = lone

        Dim said = Answering(Sub()
                                 Main.GoTo_UpdateROM(0)
                                 Main.GoTo_UpdateROM(2)
                                 Main.GoTo_UpdateROM(1)
                             End Sub, {"OK", "OK", "OK"})

        Assert.Contains("E5001", said(0))
        Assert.Contains("E5002", said(1))
        Assert.Contains("Please save before writing", said(2))
        ' Refused slots never reach the additional-ROM window, so its path stays Nothing.
        Assert.Null(Windows.Additional_SoundROM_Update.ExistSoundROM_Path)
        Assert.False(Windows.Additional_SoundROM_Update.Visible)
    End Sub
End Class
