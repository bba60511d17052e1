''' <summary>
''' Reads a slot back from the board and compares it with the image that was written. Set_ReadOut
''' on the main window fills the slot, address, size, original and store path before Show.
''' </summary>
Public Class ReadOut

    ''' <summary>
    ''' Runs the board's read script for StartAddress and SoundROMSize into StorePath and waits for
    ''' it. Size_check turns green when the stored file has that size, Data_check when its bytes
    ''' equal the original's; each turns red when not. For a preset slot OriginalPath holds the
    ''' preset's name, and the original is the preset image that WriteROM writes.
    ''' </summary>
    Private Sub Button_Read_Click(sender As Object, e As EventArgs) Handles Button_Read.Click
        Dim size As String = SoundROMSize.Text.Replace(",", "")
        Dim text As String = String.Format(" ""{0}"" ""{1}"" ""{2}"" ", StartAddress.Text, size, StorePath.Text)
        Diagnostics.Process.Start(".\tools\Read_ROM.bat", text).WaitForExit()

        Dim demo_number As Integer = Array.IndexOf(SoundROMUpdateTool.ProjectName, DemoNumber.Text)
        Dim original As String = OriginalPath.Text
        If original = SoundROMUpdateTool.PresetSoundRomName(demo_number) Then
            original = SoundROMUpdateTool.PresetSoundRomPath(demo_number)
        End If
        Dim stored As Byte() = IO.File.ReadAllBytes(StorePath.Text)
        Size_check.BackColor = If(stored.Length = Val(size), Color.Green, Color.Red)
        Data_check.BackColor = If(stored.SequenceEqual(IO.File.ReadAllBytes(original)), Color.Green, Color.Red)
    End Sub

    Private Sub Button_Close_Click(sender As Object, e As EventArgs) Handles Button_Close.Click
        Me.Close()
    End Sub

End Class
