''' <summary>
''' Job 9: back to initial, and job 10: close.
''' </summary>
Public Class BackToInitialTest
    Inherits ProgramTest

    ''' <summary>
    ''' Answering clicks Yes on the reset question and OK on the restart notice, so said(1) holds
    ''' the notice. The ReadOut image and the slot's playlist.txt made here must be gone afterwards,
    ''' and config.ini must match the copy in tools_init.
    ''' </summary>
    <Fact>
    Public Sub YesReplacesToolsAndAsksForARestart()
        CustomSlot(1)
        File.WriteAllText(InFolder("ReadOut\SoundROM1.bin"), "read")
        Main.Show()

        Dim said = Answering(Sub() Main.BacktoDefault.PerformClick(), {"Yes", "OK"})

        Assert.Contains("Please close this tool, and start up again.", said(1))
        Assert.Empty(Directory.GetFiles(InFolder("ReadOut")))
        Assert.False(File.Exists(InFolder("tools\Custom\Demo1\playlist.txt")))
        Assert.Equal(File.ReadAllText(InFolder("tools_init\config.ini")), File.ReadAllText(InFolder("tools\config.ini")))
        Assert.True(File.Exists(InFolder("tools\Write_playlist_ROM.bat")))
    End Sub

    <Fact>
    Public Sub NoKeepsTheReadOutFilesAndTools()
        CustomSlot(1)
        File.WriteAllText(InFolder("ReadOut\SoundROM1.bin"), "read")
        Main.Show()

        Dim said = Answering(Sub() Main.BacktoDefault.PerformClick(), {"No"})

        ' With No, only the question appears, so one text is recorded and both files stay.
        Assert.Single(said)
        Assert.True(File.Exists(InFolder("ReadOut\SoundROM1.bin")))
        Assert.True(File.Exists(InFolder("tools\Custom\Demo1\playlist.txt")))
    End Sub

    <Fact>
    Public Sub CloseClosesTheProgram()
        Dim window = Main
        window.Show()

        window.Cancel_path.PerformClick()

        ' Clicking Cancel_path must dispose the main window.
        Assert.True(window.IsDisposed)
    End Sub
End Class
