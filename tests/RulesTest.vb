''' <summary>
''' The rules the jobs rest on: the volume table, parameter's tables and the trailer read.
''' </summary>
Public Class RulesTest
    Inherits ProgramTest

    <Fact>
    Public Sub VolumeTableBothWaysWithFallbacks()
        Main.Show()

        ' Each direction ends with a fallback case: 0x80 gives - 6.0db, and -99db gives 0x73.
        Assert.Equal("-12.0db", Main.Set_VOLUME_value2db("0x67"))
        Assert.Equal("No Sound", Main.Set_VOLUME_value2db("0x00"))
        Assert.Equal("- 6.0db", Main.Set_VOLUME_value2db("0x80"))
        Assert.Equal("0x01", Main.Set_VOLUME_db2value("-63.0db:Min"))
        Assert.Equal("0x7F", Main.Set_VOLUME_db2value("  0.0db:Max"))
        Assert.Equal("0x73", Main.Set_VOLUME_db2value("-99db"))
    End Sub

    <Fact>
    Public Sub ParameterTablesWithFallbacks()
        Dim window = Windows.parameter
        window.Show()

        ' For inputs outside the tables, mode lookups give an empty string, repeat gives 1 or "  1
        ' time", and speed gives 100 or 100%.
        Assert.Equal("After Current Phrase", window.mode_value2description("1"))
        Assert.Equal("", window.mode_value2description("2"))
        Assert.Equal("0", window.mode_description2value("Immediately"))
        Assert.Equal("", window.mode_description2value("Later"))
        Assert.Equal("0xFE", window.repeat_description2value("254 time"))
        Assert.Equal("1", window.repeat_description2value("  9 time"))
        Assert.Equal("forever", window.repeat_value2description("0xFF"))
        Assert.Equal("  1 time", window.repeat_value2description("9"))
        Assert.Equal("75", window.speed_description2value(" 75%(Slow)"))
        Assert.Equal("100", window.speed_description2value("200%"))
        Assert.Equal("125%(Fast)", window.speed_value2description("125"))
        Assert.Equal("100%", window.speed_value2description("200"))
    End Sub

    <Fact>
    Public Sub TrailerIsReadFromTheImagesEnd()
        ' MakeImage writes phrases at length-32, sentences at -24, 7 at -16, length-64 at -8 and
        ' the time at -4. For 1000 bytes the tuple reads back 1000 as the file length, 21, 43, 936
        ' as the size field, and 7.
        Dim image = MakeImage("ROMImage\trailer.bin", 1000, 86400, 21, 43)

        Dim info = Main.Get_ROMinfo(image)

        Assert.Equal(DateTimeOffset.FromUnixTimeSeconds(86400).ToLocalTime().ToString("yyyy/MM/dd HH:mm:ss"), info.Item1)
        Assert.Equal({1000, 21, 43, 936, 7}, {info.Item2, info.Item3, info.Item4, info.Item5, info.Item6})
    End Sub
End Class
