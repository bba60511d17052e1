''' <summary>
''' Job 5: write to the board, and job 8: read out and compare.
''' </summary>
Public Class WriteTest
    Inherits ProgramTest

    ''' <summary>
    ''' The tests look here for the board's flash contents after a write script has run.
    ''' </summary>
    Private ReadOnly Flash As String = InFolder("board\flash.bin")

    ''' <summary>
    ''' Write clicks the button, then waits until the flash file reaches the image's end at address.
    ''' For 4096 bytes at &amp;H100000, that is 1,052,672 bytes.
    ''' </summary>
    Private Sub Write(button As Button, address As Integer, image As String)
        Dim length = New FileInfo(image).Length
        button.PerformClick()
        WaitFor(Function() File.Exists(Flash) AndAlso New FileInfo(Flash).Length >= address + length)
    End Sub

    <Fact>
    Public Sub SavedSlotIsWrittenAtItsAddress()
        Dim image = CustomSlot(1)
        PresetSlot(2, "Preset2")
        SaveInConfig(2, "Preset2")
        ' A saved path that names another slot does not stand for that slot.
        SaveInConfig(3, InFolder("Demo1\old.bin"))
        Main.Show()

        ' The final playlist must be slot 1's lines followed by preset slot 2's. Slot 3, whose
        ' path names Demo1, adds nothing.
        Assert.Empty(Answering(Sub() Write(Main.Button1_WriteROM, &H100000, image), {}))

        Dim final = File.ReadAllLines(InFolder("tools\finalplaylist\PlayList_C31D50.txt"), ShiftJis)
        Assert.Equal(PlaylistLines.Concat(File.ReadAllLines(InFolder("tools\Preset\PreDemo2\Preset2.txt"), ShiftJis)), final)
        ' The 4096 bytes from offset &H100000 must equal the image.
        Assert.Equal(File.ReadAllBytes(image), File.ReadAllBytes(Flash).Skip(&H100000).Take(4096))
        ' The board's copy of the final playlist can arrive after the flash, so it gets its own
        ' wait.
        WaitFor(Function() File.Exists(InFolder("board\PlayList_C31D50.txt")))
        Assert.Equal(final, File.ReadAllLines(InFolder("board\PlayList_C31D50.txt"), ShiftJis))
    End Sub

    <Fact>
    Public Sub UnsavedSlotIsRefused()
        Dim image = ImageWithPlaylist(0)
        Main.Show()
        ' The path is only on screen, not in config.ini, so the write is refused before any flash
        ' file exists.
        Main.ComboBox0_path.Text = image

        Dim said = Answering(Sub() Main.Button0_WriteROM.PerformClick(), {"OK"})

        Assert.Contains("Please save before writing", said.Single())
        Assert.False(File.Exists(Flash))
    End Sub

    <Fact>
    Public Sub ReadOutComparesTheBoardWithTheImage()
        Dim image = CustomSlot(1)
        Main.Show()
        Write(Main.Button1_WriteROM, &H100000, image)

        Main.ReadOut1.PerformClick()
        Dim window = Windows.ReadOut
        Assert.Equal({"Demo1", "0x00100000", "4,096", image, ".\ReadOut\SoundROM1.bin"},
                     {window.DemoNumber.Text, window.StartAddress.Text, window.SoundROMSize.Text, window.OriginalPath.Text, window.StorePath.Text})
        window.Button_Read.PerformClick()
        Assert.Equal(Color.Green, window.Size_check.BackColor)
        Assert.Equal(Color.Green, window.Data_check.BackColor)
        Assert.Equal(File.ReadAllBytes(image), File.ReadAllBytes(InFolder("ReadOut\SoundROM1.bin")))

        ' Changing byte 10 of the written image keeps the read size, so only Data_check turns red.
        Using flashFile = File.OpenWrite(Flash)
            flashFile.Position = &H100000 + 10
            flashFile.WriteByte(255)
        End Using
        window.Button_Read.PerformClick()
        Assert.Equal(Color.Green, window.Size_check.BackColor)
        Assert.Equal(Color.Red, window.Data_check.BackColor)
    End Sub

    <Fact>
    Public Sub PresetIsWrittenAndComparedFromThePresetImage()
        ' config.ini names the preset only as Preset2, so the image compared is the .bin in its
        ' preset folder.
        Dim image = PresetSlot(2, "Preset2")
        SaveInConfig(2, "Preset2")
        Main.Show()
        Write(Main.Button2_WriteROM, &H200000, image)

        Main.ReadOut2.PerformClick()
        Windows.ReadOut.Button_Read.PerformClick()

        Assert.Equal(Color.Green, Windows.ReadOut.Data_check.BackColor)
    End Sub

    <Fact>
    Public Sub ReadOutRefusesUnsavedEmptyAndDashedSlots()
        Dim image = ImageWithPlaylist(0)
        SaveInConfig(4, "-----")
        Main.Show()
        ' Slot 0 is on screen but unsaved, slot 1 was never written, and slot 4's saved value is
        ' the dashes, so the three refusals come in that order.
        Main.ComboBox0_path.Text = image

        Dim said = Answering(Sub()
                                 Main.ReadOut0.PerformClick()
                                 Main.ReadOut1.PerformClick()
                                 Main.ReadOut4.PerformClick()
                             End Sub, {"OK", "OK", "OK"})

        Assert.Contains("Please save before read/compare.", said(0))
        Assert.Contains("Please write SoundROM at first.", said(1))
        Assert.Contains("Please write SoundROM at first.", said(2))
        Assert.False(Windows.ReadOut.Visible)
    End Sub
End Class
