' Manages numbered slots, 0 to 6 in the handlers here, each pairing a SoundROM image path with two
' channel playlists, two channel volumes and facts read from the image's trailer. Choosing a
' slot's path, by browsing or by changing its combo box, fills that slot's controls. The data
' comes from the preset folder when the path equals the slot's preset ROM name, and otherwise from
' the slot's custom folder playlist.txt. A slot's save button first rewrites the slot's line in
' the shared config file, then writes the on-screen playlist and volume values back into the
' matching playlist file. Each file rewrite streams to a temporary name, deletes the target,
' closes the writer, then renames the temporary file into place, while volumes are shown as dB
' text and stored as raw values through the parallel volume_value and volume_db tables.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    '--- Set SoundROM path
    Sub Browse_Soundrom(ByVal demo_number As String)
        ' The dialog is disposed at the end whether or not a file is chosen; set_path_browse is
        ' cleared first so it reads 1 only after a file was accepted.
        Dim ofd As New OpenFileDialog()
        set_path_browse = 0
        ofd.Filter = "Bin File(*.bin;)|*.bin|All Files(*.*)|*.*"

        If ofd.ShowDialog() = DialogResult.OK Then
            set_path_browse = 1
            '選択されたファイル名を表示する
            ROM_Path(demo_number) = ofd.FileName

            ArrComboBox_path(demo_number).Text = ROM_Path(demo_number)
            ' ROMImage becomes PlayList and the extension becomes .txt:
            ' C:\bin\ROMImage\x.bin becomes C:\bin\PlayList\x.txt.
            Dim customplaylist = Path.ChangeExtension(ROM_Path(demo_number).Replace("ROMImage", "PlayList"), "txt")
            ' Item2 is the file's byte length, so the size box shows 1048576 as "1,048,576"; Item3
            ' and Item4 hold sentences and phrases, and the remaining tuple items are not used
            ' here.
            SoundROMInfo = Get_ROMinfo(ROM_Path(demo_number))
            TimeStampInfo = SoundROMInfo.Item1
            SoundROMSizeInfo = SoundROMInfo.Item2
            NumOfSentenceInfo = SoundROMInfo.Item3
            NumOfPhraseInfo = SoundROMInfo.Item4
            ArrTextBox_TimeStamp(demo_number).Text = TimeStampInfo
            ArrTextBox_SoundROMSize(demo_number).Text = Format(Val(SoundROMSizeInfo), "#,###")
            ArrTextBox_Sentences(demo_number).Text = NumOfSentenceInfo
            ArrTextBox_Phrases(demo_number).Text = NumOfPhraseInfo
            ' The ESPER2 playlist is copied line by line into the slot's custom folder as
            ' playlist1.txt and then renamed over playlist.txt; lines without a channel key are
            ' copied unchanged.
            If System.IO.File.Exists(customplaylist) Then
                '-- Open and write playlists_out write
                Dim sw As New StreamWriter(CustomFolderPath(demo_number) & "\" & "playlist1.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
                Dim file As String() = System.IO.File.ReadAllLines(customplaylist)
                Dim s As String
                For Each s In file
                    ' Keys are found by IndexOf anywhere in the line and tested in this order, but
                    ' Substring(14) assumes the key starts the line: it drops "PLAY_LIST_CH0," (13
                    ' characters plus the comma), so "PLAY_LIST_CH0,3,5,7" yields "3,5,7".
                    If s.IndexOf("PLAY_LIST_CH0") >= 0 Then
                        ArrTextBox_playlist_CH0(demo_number).Text = s.Substring(14)
                        sw.WriteLine("PLAY_LIST_CH0," & ArrTextBox_playlist_CH0(demo_number).Text)
                    ElseIf s.IndexOf("PLAY_LIST_CH1") >= 0 Then
                        ArrTextBox_playlist_CH1(demo_number).Text = s.Substring(14)
                        sw.WriteLine("PLAY_LIST_CH1," & ArrTextBox_playlist_CH1(demo_number).Text)
                    ElseIf s.IndexOf("VOLUME_CH0") >= 0 Then
                        ' Substring(11) skips "VOLUME_CH0," (10 characters plus the comma); the
                        ' combo shows the dB text from the table while the copied file keeps the
                        ' raw value unchanged.
                        ArrComboBox_Vol_CH0(demo_number).Text = Set_VOLUME_value2db(s.Substring(11))
                        sw.WriteLine("VOLUME_CH0," & s.Substring(11))
                    ElseIf s.IndexOf("VOLUME_CH1") >= 0 Then
                        ArrComboBox_Vol_CH1(demo_number).Text = Set_VOLUME_value2db(s.Substring(11))
                        sw.WriteLine("VOLUME_CH1," & s.Substring(11))
                    Else
                        sw.WriteLine(s)
                    End If
                Next s
                ' Delete does nothing when playlist.txt is absent. The writer must be closed
                ' before Move because it still holds playlist1.txt open, and the target has to be
                ' gone first since File.Move does not overwrite.
                System.IO.File.Delete(CustomFolderPath(demo_number) & "\" & "playlist.txt")
                sw.Close()
                System.IO.File.Move(CustomFolderPath(demo_number) & "\" & "playlist1.txt", CustomFolderPath(demo_number) & "\" & "playlist.txt")
            Else
                ' Reached when no file sits at the PlayList path derived from the chosen ROM; the
                ' ROM info boxes already show the new image, but the playlist and volume controls
                ' keep their previous values.
                MessageBox.Show("No playlist on ESPER2 output!! " & vbCrLf & "  Please create ROM and specify again." & vbCrLf & "  Please check Product Select on ESPER2", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
        ofd.Dispose()

    End Sub

    Private Sub ComboBox_path_demo0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox0_path.SelectedIndexChanged
        ' Each path combo handler reloads only its own slot; the slot number passes through the
        ' String parameter and is converted back to an index where it is used.
        Set_playlist_to_Preset(0)

    End Sub
    Private Sub ComboBox_path_demo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1_path.SelectedIndexChanged
        Set_playlist_to_Preset(1)

    End Sub

    Private Sub ComboBox_path_demo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2_path.SelectedIndexChanged
        Set_playlist_to_Preset(2)

    End Sub

    Private Sub ComboBox_path_demo3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3_path.SelectedIndexChanged
        Set_playlist_to_Preset(3)

    End Sub

    Private Sub ComboBox_path_demo4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4_path.SelectedIndexChanged
        Set_playlist_to_Preset(4)

    End Sub


    Private Sub ComboBox_path_demo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5_path.SelectedIndexChanged
        Set_playlist_to_Preset(5)

    End Sub

    Private Sub ComboBox_path_demo6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6_path.SelectedIndexChanged
        Set_playlist_to_Preset(6)

    End Sub


    '----- Load preset and move to path text box ----
    Sub Set_playlist_to_Preset(ByVal demo_number As String)

        ' Everything starts as "-----" or empty so that fields a branch below does not set show
        ' placeholders. The four info strings are shared variables rather than per-slot arrays.
        playlist_CH0(demo_number) = "-----"
        playlist_CH1(demo_number) = "-----"
        volume_CH0(demo_number) = "-----"
        volume_CH1(demo_number) = "-----"
        TimeStampInfo = ""
        SoundROMSizeInfo = ""
        NumOfSentenceInfo = ""
        NumOfPhraseInfo = ""
        ' A placeholder or empty path shows only the defaults; the size box then shows empty text,
        ' since Val("") is 0 and Format(0, "#,###") gives an empty string.
        If ((ArrComboBox_path(demo_number).Text = "-----") Or (ArrComboBox_path(demo_number).Text = "")) Then
            playlist_CH0(demo_number) = "-----"
            playlist_CH1(demo_number) = "-----"
            volume_CH0(demo_number) = "-----"
            volume_CH1(demo_number) = "-----"
            TimeStampInfo = ""
            SoundROMSizeInfo = ""
            NumOfSentenceInfo = ""
            NumOfPhraseInfo = ""
        ElseIf ArrComboBox_path(demo_number).Text = PresetSoundRomName(demo_number) Then
            ' The preset ROM is matched by its bare name, which must also name <name>.txt and
            ' <name>.bin in the slot's preset folder, or the reads below throw. The playlist boxes
            ' show that name, and only volume lines are taken from the text file.
            playlist_CH0(demo_number) = PresetSoundRomName(demo_number) ' New SoundROM filename
            playlist_CH1(demo_number) = PresetSoundRomName(demo_number) ' New SoundROM filename
            '-- Set playlist to playlist from project.
            Dim file As String() = System.IO.File.ReadAllLines(PresetDemoFolder(demo_number) & "\" & ArrComboBox_path(demo_number).Text & ".txt")
            Dim s As String
            For Each s In file
                If s.IndexOf("VOLUME_CH0") >= 0 Then
                    volume_CH0(demo_number) = Set_VOLUME_value2db(s.Substring(11))
                ElseIf s.IndexOf("VOLUME_CH1") >= 0 Then
                    volume_CH1(demo_number) = Set_VOLUME_value2db(s.Substring(11))
                End If
            Next s
            SoundROMInfo = Get_ROMinfo(PresetDemoFolder(demo_number) & "\" & ArrComboBox_path(demo_number).Text & ".bin")
            TimeStampInfo = SoundROMInfo.Item1
            SoundROMSizeInfo = SoundROMInfo.Item2
            NumOfSentenceInfo = SoundROMInfo.Item3
            NumOfPhraseInfo = SoundROMInfo.Item4
        ElseIf IO.File.Exists(CustomFolderPath(demo_number) & "\playlist.txt") Then
            '-- Show playlists from project.
            Dim file As String() = System.IO.File.ReadAllLines(CustomFolderPath(demo_number) & "\playlist.txt")
            Dim s As String
            ' The ROM lookup sits inside the loop, so Get_ROMinfo runs once per playlist line and
            ' an empty playlist.txt leaves the info blank. The combo text is used as a full file
            ' path here, unlike the preset branch.
            For Each s In file
                If s.IndexOf("PLAY_LIST_CH0") >= 0 Then
                    playlist_CH0(demo_number) = s.Substring(14)
                ElseIf s.IndexOf("PLAY_LIST_CH1") >= 0 Then
                    playlist_CH1(demo_number) = s.Substring(14)
                ElseIf s.IndexOf("VOLUME_CH0") >= 0 Then
                    volume_CH0(demo_number) = Set_VOLUME_value2db(s.Substring(11))
                ElseIf s.IndexOf("VOLUME_CH1") >= 0 Then
                    volume_CH1(demo_number) = Set_VOLUME_value2db(s.Substring(11))
                End If
                If IO.File.Exists(ArrComboBox_path(demo_number).Text) Then
                    SoundROMInfo = Get_ROMinfo(ArrComboBox_path(demo_number).Text)
                    TimeStampInfo = SoundROMInfo.Item1
                    SoundROMSizeInfo = SoundROMInfo.Item2
                    NumOfSentenceInfo = SoundROMInfo.Item3
                    NumOfPhraseInfo = SoundROMInfo.Item4
                Else
                    ' Only the timestamp box reports the missing image; size, sentences and
                    ' phrases keep their reset values, so the size box shows empty text.
                    TimeStampInfo = "--- No SoundROM ---"
                End If
            Next s


        End If
        ' All branches end here, copying the per-slot arrays and shared info strings to the slot's
        ' controls. A path that is neither the preset name nor backed by a playlist.txt arrives
        ' with placeholder volumes and blank info.
        ArrTextBox_playlist_CH0(demo_number).Text = playlist_CH0(demo_number)
        ArrTextBox_playlist_CH1(demo_number).Text = playlist_CH1(demo_number)
        ArrComboBox_Vol_CH0(demo_number).Text = volume_CH0(demo_number)
        ArrComboBox_Vol_CH1(demo_number).Text = volume_CH1(demo_number)
        ArrTextBox_TimeStamp(demo_number).Text = TimeStampInfo
        ArrTextBox_SoundROMSize(demo_number).Text = Format(Val(SoundROMSizeInfo), "#,###")
        ArrTextBox_Sentences(demo_number).Text = NumOfSentenceInfo
        ArrTextBox_Phrases(demo_number).Text = NumOfPhraseInfo

    End Sub

    '--------------------------------------------------------------------------------
    Private Sub Button_Save0_Path_Click(sender As Object, e As EventArgs) Handles Button0_SavePath.Click
        ' The config path line is written before the playlist, and both take the text currently in
        ' the slot's controls, so what is on screen is what gets saved.
        Write_SoundROMPath(0)
        Save_Playlist(0)
    End Sub
    Private Sub Button_Save1_Path_Click(sender As Object, e As EventArgs) Handles Button1_SavePath.Click
        Write_SoundROMPath(1)
        Save_Playlist(1)
    End Sub
    Private Sub Button_Save2_Path_Click(sender As Object, e As EventArgs) Handles Button2_SavePath.Click
        Write_SoundROMPath(2)
        Save_Playlist(2)
    End Sub
    Private Sub Button_Save3_Path_Click(sender As Object, e As EventArgs) Handles Button3_SavePath.Click
        Write_SoundROMPath(3)
        Save_Playlist(3)
    End Sub
    Private Sub Button_Save4_Path_Click(sender As Object, e As EventArgs) Handles Button4_SavePath.Click
        Write_SoundROMPath(4)
        Save_Playlist(4)
    End Sub
    Private Sub Button_Save5_Path_Click(sender As Object, e As EventArgs) Handles Button5_SavePath.Click
        Write_SoundROMPath(5)
        Save_Playlist(5)
    End Sub
    Private Sub Button_Save6_Path_Click(sender As Object, e As EventArgs) Handles Button6_SavePath.Click
        Write_SoundROMPath(6)
        Save_Playlist(6)
    End Sub

    '--------------------------------------------------------------------------------
    Sub Write_SoundROMPath(ByVal demo_number As String)
        ' The config line starting with ProjectName is replaced by Project_Description followed
        ' by the path; a path that names the slot in another line leaves that line. tempfile must
        ' differ from configfile, since it is opened for writing before configfile is read.
        Dim sw As New StreamWriter(tempfile, False, System.Text.Encoding.GetEncoding("shift_jis"))
        ' IndexOf(...) = 0 is a starts-with test, so every line beginning with the project name is
        ' replaced, and if none matches the path is not stored at all. The blank line written
        ' after the loop is added on every save, so the file grows by one empty line each time.
        Dim file1 As String() = System.IO.File.ReadAllLines(configfile, System.Text.Encoding.GetEncoding("shift_jis"))
        Dim s As String
        For Each s In file1
            If s.IndexOf(ProjectName(demo_number)) = 0 Then
                sw.WriteLine(Project_Description(demo_number) & ArrComboBox_path(demo_number).Text)
            Else
                sw.WriteLine(s)
            End If
        Next s
        sw.WriteLine()
        ' configfile is deleted while the writer is still open on tempfile; the writer is closed
        ' before Move, which needs tempfile released and configfile absent.
        System.IO.File.Delete(configfile)
        sw.Close()
        System.IO.File.Move(tempfile, configfile)
    End Sub
    '------- Save playlists file --------------------------------------------------------------------
    Sub Save_Playlist(ByVal demo_number As String)
        '-- open custom folder.
        If (ArrComboBox_path(demo_number).Text <> "-----") And (ArrComboBox_path(demo_number).Text <> "") Then
            ' "-----" and an empty path, which Load shows as "-----", skip saving. A
            ' preset ROM updates <name>.txt in the preset folder; any other path updates the
            ' slot's playlist.txt and SoundROM_Info.txt.
            If (ArrComboBox_path(demo_number).Text = PresetSoundRomName(demo_number)) Then
                ' When the preset text file is missing, nothing is saved for a preset slot.
                ' DIPSW_LANG and ROM_ADRS lines are replaced by the whole stored lines in
                ' playlist_DIPSW and playlist_ADRS. Playlist lines pass through unchanged, since
                ' the boxes show only the preset name.
                If System.IO.File.Exists(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt") Then    '-- open preset folder.
                    '--- By preset SoundROM name & not customized
                    Dim sw As New StreamWriter(PresetDemoFolder(demo_number) & "\" & "playlist1.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim file1 As String() = System.IO.File.ReadAllLines(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt", System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim s2 As String
                    For Each s2 In file1
                        If s2.IndexOf("DIPSW_LANG,") >= 0 Then
                            sw.WriteLine(playlist_DIPSW(demo_number))
                        ElseIf s2.IndexOf("ROM_ADRS,") >= 0 Then
                            sw.WriteLine(playlist_ADRS(demo_number))
                        ElseIf s2.IndexOf("VOLUME_CH0") >= 0 Then
                            ' A combo text equal to volume_db(i) is saved as volume_value(i); text
                            ' found in no table entry is saved as "0x73".
                            sw.WriteLine("VOLUME_CH0," & Set_VOLUME_db2value(ArrComboBox_Vol_CH0(demo_number).Text))
                        ElseIf s2.IndexOf("VOLUME_CH1") >= 0 Then
                            sw.WriteLine("VOLUME_CH1," & Set_VOLUME_db2value(ArrComboBox_Vol_CH1(demo_number).Text))
                        Else
                            sw.WriteLine(s2)
                        End If
                    Next s2
                    System.IO.File.Delete(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt")
                    sw.Close()
                    System.IO.File.Move(PresetDemoFolder(demo_number) & "\" & "playlist1.txt", PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt")
                End If
            ElseIf System.IO.File.Exists(CustomFolderPath(demo_number) & "\" & "playlist.txt") Then
                If System.IO.File.Exists(CustomFolderPath(demo_number) & "\" & "playlist.txt") Then
                    Dim sw As New StreamWriter(CustomFolderPath(demo_number) & "\" & "playlist1.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim file1 As String() = System.IO.File.ReadAllLines(CustomFolderPath(demo_number) & "\" & "playlist.txt", System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim s2 As String
                    ' This is the same rewrite as the preset branch, except that the channel
                    ' playlists are taken from the text boxes, so edits made there reach
                    ' playlist.txt.
                    For Each s2 In file1
                        If s2.IndexOf("DIPSW_LANG,") >= 0 Then
                            sw.WriteLine(playlist_DIPSW(demo_number))
                        ElseIf s2.IndexOf("ROM_ADRS,") >= 0 Then
                            sw.WriteLine(playlist_ADRS(demo_number))
                        ElseIf s2.IndexOf("PLAY_LIST_CH0") >= 0 Then
                            sw.WriteLine("PLAY_LIST_CH0," & ArrTextBox_playlist_CH0(demo_number).Text)
                        ElseIf s2.IndexOf("PLAY_LIST_CH1") >= 0 Then
                            sw.WriteLine("PLAY_LIST_CH1," & ArrTextBox_playlist_CH1(demo_number).Text)
                        ElseIf s2.IndexOf("VOLUME_CH0") >= 0 Then
                            sw.WriteLine("VOLUME_CH0," & Set_VOLUME_db2value(ArrComboBox_Vol_CH0(demo_number).Text))
                        ElseIf s2.IndexOf("VOLUME_CH1") >= 0 Then
                            sw.WriteLine("VOLUME_CH1," & Set_VOLUME_db2value(ArrComboBox_Vol_CH1(demo_number).Text))
                        Else
                            sw.WriteLine(s2)
                        End If
                    Next s2
                    System.IO.File.Delete(CustomFolderPath(demo_number) & "\" & "playlist.txt")
                    sw.Close()
                    System.IO.File.Move(CustomFolderPath(demo_number) & "\" & "playlist1.txt", CustomFolderPath(demo_number) & "\" & "playlist.txt")
                    ' SoundROM_Info.txt is rebuilt from the displayed text rather than from the
                    ' image. As a result, SoundROMSize holds the formatted string such as
                    ' "1,048,576", and TimeStamp may hold "--- No SoundROM ---".
                    Dim sw2 As New StreamWriter(CustomFolderPath(demo_number) & "\" & "SoundROM_Info1.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
                    sw2.WriteLine("TimeStamp," & ArrTextBox_TimeStamp(demo_number).Text)
                    sw2.WriteLine("SoundROMSize," & ArrTextBox_SoundROMSize(demo_number).Text)
                    sw2.WriteLine("Sentences," & ArrTextBox_Sentences(demo_number).Text)
                    sw2.WriteLine("Phrases," & ArrTextBox_Phrases(demo_number).Text)
                    System.IO.File.Delete(CustomFolderPath(demo_number) & "\" & "SoundROM_Info.txt")
                    sw2.Close()
                    System.IO.File.Move(CustomFolderPath(demo_number) & "\" & "SoundROM_Info1.txt", CustomFolderPath(demo_number) & "\" & "SoundROM_Info.txt")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads a trailer from the end of the image: Unix seconds in the last 4 bytes, then 32-bit
    ''' integers at -8 (size), -16 (sound objects), -24 (sentences) and -32 (phrases), in the
    ''' machine byte order. Callers read items by position: Item2 is the file length, not the size
    ''' field, Item3 the sentences and Item4 the phrases.
    ''' </summary>
    Function Get_ROMinfo(ByVal SoundROMPath As String) As Tuple(Of String, Long, Integer, Integer, Integer, Integer)

        Dim localTime As DateTimeOffset
        ' Read SoundROM Info
        Dim fs As New FileStream(SoundROMPath, FileMode.Open, FileAccess.Read)
        ' The whole image is read into memory just to reach its last 32 bytes. A file shorter than
        ' 32 bytes makes one of the BitConverter reads below throw ArgumentOutOfRangeException.
        Dim bs(fs.Length - 1) As Byte
        Dim FileSize = fs.Length
        fs.Read(bs, 0, bs.Length)
        ' The last four bytes are read as signed Unix seconds and converted to the machine's local
        ' time zone before formatting.
        localTime = DateTimeOffset.FromUnixTimeSeconds(BitConverter.ToInt32(bs, bs.Length - 4)).ToLocalTime
        ' Change Timestamp format
        Dim TimeStampInfo = localTime.ToString("yyyy/MM/dd HH:mm:ss")
        Dim SoundROMSizeInfo = BitConverter.ToInt32(bs, bs.Length - 8)
        Dim NumOfSentenceInfo = BitConverter.ToInt32(bs, bs.Length - 24)
        Dim NumOfPhraseInfo = BitConverter.ToInt32(bs, bs.Length - 32)
        Dim NumOfSoundObjectInfo = BitConverter.ToInt32(bs, bs.Length - 16)
        fs.Close()
        ' Item5 and Item6 carry the trailer's size field and sound-object count; the callers in
        ' this class read only items 1 to 4.
        Return Tuple.Create(TimeStampInfo, FileSize, NumOfSentenceInfo, NumOfPhraseInfo, SoundROMSizeInfo, NumOfSoundObjectInfo)
    End Function

    '----- Set volume ------
    Function Set_VOLUME_value2db(ByVal volume_value_in As String) As String
        ' Scans all 30 entries with no early exit, so if a value appears twice the later entry
        ' wins. A value found in no entry yields "- 6.0db", and both tables must hold at least 30
        ' items.
        Dim volume_db_out = "- 6.0db"
        Dim i As Integer
        For i = 0 To 29
            If volume_value_in = volume_value(i) Then
                volume_db_out = volume_db(i)
            End If
        Next

        Return volume_db_out
    End Function
    '----- Set volume ------
    Function Set_VOLUME_db2value(ByVal volume_db_in As String) As String
        ' This is the reverse of Set_VOLUME_value2db, with the same full scan and last-match rule;
        ' dB text found in no entry falls back to "0x73".
        Dim volume_value_out = "0x73"
        Dim i As Integer
        For i = 0 To 29
            If volume_db_in = volume_db(i) Then
                volume_value_out = volume_value(i)
            End If
        Next

        Return volume_value_out


    End Function

    Private Sub WriteROM0_Click(sender As Object, e As EventArgs) Handles Button0_WriteROM.Click
        ' Each write button passes its slot's Project_Address together with the slot number to
        ' WriteROM.
        WriteROM(Project_Address(0), 0)
    End Sub

    Private Sub WriteROM1_Click(sender As Object, e As EventArgs) Handles Button1_WriteROM.Click
        WriteROM(Project_Address(1), 1)

    End Sub


End Class
