' Sets up the sound ROM update form for seven slots, numbered 0 to 6, when it loads, and wires
' each slot's search button. The load handler first groups each slot's controls into arrays so
' that one index selects all of a slot's controls. It then fills fixed per-slot tables and the
' volume lists. Next it reads the ROM path for each slot from the preset folders and the config
' file, shows that ROM's details, and fills the path combo boxes. Last, it loads the playlist and
' volume settings from either the preset text file or the custom folder. The steps must run in
' this order, because each later loop reads state that an earlier loop sets, such as
' PresetSoundRomName, ROM_Path and the combo box text.
Imports System.IO
Imports System.Text

Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    Private Sub SoundROMUpdateTool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In each of these arrays, index n is slot n, so every loop below can reach all of a
        ' slot's controls with one n.
        ArrComboBox_path = {ComboBox0_path, ComboBox1_path, ComboBox2_path, ComboBox3_path, ComboBox4_path, ComboBox5_path, ComboBox6_path}
        ArrTextBox_playlist_CH0 = {TextBox0_Playlist_CH0, TextBox1_playlist_CH0, TextBox2_playlist_CH0, TextBox3_playlist_CH0, TextBox4_playlist_CH0, TextBox5_playlist_CH0, TextBox6_playlist_CH0}
        ArrTextBox_playlist_CH1 = {TextBox0_playlist_CH1, TextBox1_playlist_CH1, TextBox2_playlist_CH1, TextBox3_playlist_CH1, TextBox4_playlist_CH1, TextBox5_playlist_CH1, TextBox6_playlist_CH1}
        ArrTextBox_TimeStamp = {TextBox0_TimeStamp, TextBox1_TimeStamp, TextBox2_TimeStamp, TextBox3_TimeStamp, TextBox4_TimeStamp, TextBox5_TimeStamp, TextBox6_TimeStamp}
        ArrTextBox_SoundROMSize = {TextBox0_SoundROMSize, TextBox1_SoundROMSize, TextBox2_SoundROMSize, TextBox3_SoundROMSize, TextBox4_SoundROMSize, TextBox5_SoundROMSize, TextBox6_SoundROMSize}
        ArrTextBox_Sentences = {TextBox0_Sentences, TextBox1_Sentences, TextBox2_Sentences, TextBox3_Sentences, TextBox4_Sentences, TextBox5_Sentences, TextBox6_Sentences}
        ArrTextBox_Phrases = {TextBox0_Phrases, TextBox1_Phrases, TextBox2_Phrases, TextBox3_Phrases, TextBox4_Phrases, TextBox5_Phrases, TextBox6_Phrases}

        ArrComboBox_Vol_CH0 = {Combobox0_SelectVol_CH0, Combobox1_SelectVol_CH0, Combobox2_SelectVol_CH0, Combobox3_SelectVol_CH0, Combobox4_SelectVol_CH0, Combobox5_SelectVol_CH0, Combobox6_SelectVol_CH0}
        ArrComboBox_Vol_CH1 = {Combobox0_SelectVol_CH1, Combobox1_SelectVol_CH1, Combobox2_SelectVol_CH1, Combobox3_SelectVol_CH1, Combobox4_SelectVol_CH1, Combobox5_SelectVol_CH1, Combobox6_SelectVol_CH1}
        ' The first seven entries are the CH0 boxes of slots 0 to 6 and the last seven are the CH1
        ' boxes, so a single loop from 0 to 13 gives both channels the same item list.
        ArrComboBox_Vol = {Combobox0_SelectVol_CH0, Combobox1_SelectVol_CH0, Combobox2_SelectVol_CH0, Combobox3_SelectVol_CH0, Combobox4_SelectVol_CH0, Combobox5_SelectVol_CH0, Combobox6_SelectVol_CH0,
                           Combobox0_SelectVol_CH1, Combobox1_SelectVol_CH1, Combobox2_SelectVol_CH1, Combobox3_SelectVol_CH1, Combobox4_SelectVol_CH1, Combobox5_SelectVol_CH1, Combobox6_SelectVol_CH1}

        ''set Project_Description and Project_address######################################
        Project_Description(0) = "Demo0: Address=0x00000000="
        ' Each description is a prefix to look for in the config file, and the text after the
        ' prefix is that slot's ROM path. For example, the line "Demo1:
        ' Address=0x00100000=abc.bin" gives slot 1 the path "abc.bin".
        Project_Description(1) = "Demo1: Address=0x00100000="
        Project_Description(2) = "Demo2: Address=0x00200000="
        Project_Description(3) = "Demo3: Address=0x00300000="
        Project_Description(4) = "Demo4: Address=0x00400000="
        Project_Description(5) = "Demo5: Address=0x00500000="
        Project_Description(6) = "Demo6: Address=0x00600000="
        ' The slot addresses go up in steps of 0x100000. The same values appear inside
        ' Project_Description and playlist_ADRS, so changing a slot's address means changing all
        ' three tables.
        Project_Address(0) = "0x00000000"
        Project_Address(1) = "0x00100000"
        Project_Address(2) = "0x00200000"
        Project_Address(3) = "0x00300000"
        Project_Address(4) = "0x00400000"
        Project_Address(5) = "0x00500000"
        Project_Address(6) = "0x00600000"
        ProjectName(0) = "Demo0"
        ProjectName(1) = "Demo1"
        ProjectName(2) = "Demo2"
        ProjectName(3) = "Demo3"
        ProjectName(4) = "Demo4"
        ProjectName(5) = "Demo5"
        ProjectName(6) = "Demo6"
        ProjectNameUpdate(0) = "Demo0_Update"
        ProjectNameUpdate(1) = "Demo1_Update"
        ProjectNameUpdate(2) = "Demo2_Update"
        ProjectNameUpdate(3) = "Demo3_Update"
        ProjectNameUpdate(4) = "Demo4_Update"
        ProjectNameUpdate(5) = "Demo5_Update"
        ProjectNameUpdate(6) = "Demo6_Update"

        ''set playlist demo0~6''###########################################################
        playlist_DIPSW(0) = "DIPSW_LANG,0"
        ' These are "key,value" playlist entries for each slot: slot n gets DIPSW_LANG value n and
        ' its own ROM address.
        playlist_DIPSW(1) = "DIPSW_LANG,1"
        playlist_DIPSW(2) = "DIPSW_LANG,2"
        playlist_DIPSW(3) = "DIPSW_LANG,3"
        playlist_DIPSW(4) = "DIPSW_LANG,4"
        playlist_DIPSW(5) = "DIPSW_LANG,5"
        playlist_DIPSW(6) = "DIPSW_LANG,6"
        playlist_ADRS(0) = "ROM_ADRS,0x00000000"
        playlist_ADRS(1) = "ROM_ADRS,0x00100000"
        playlist_ADRS(2) = "ROM_ADRS,0x00200000"
        playlist_ADRS(3) = "ROM_ADRS,0x00300000"
        playlist_ADRS(4) = "ROM_ADRS,0x00400000"
        playlist_ADRS(5) = "ROM_ADRS,0x00500000"
        playlist_ADRS(6) = "ROM_ADRS,0x00600000"

        ' Every slot starts with AdditionalROMUpdate set to 0.
        AdditionalROMUpdate(0) = 0
        AdditionalROMUpdate(1) = 0
        AdditionalROMUpdate(2) = 0
        AdditionalROMUpdate(3) = 0
        AdditionalROMUpdate(4) = 0
        AdditionalROMUpdate(5) = 0
        AdditionalROMUpdate(6) = 0

        ' These are relative paths, so they resolve against the process working directory and not
        ' against the executable's folder.
        PresetDemoFolder(0) = ".\tools\Preset\PreDemo0"
        PresetDemoFolder(1) = ".\tools\Preset\PreDemo1"
        PresetDemoFolder(2) = ".\tools\Preset\PreDemo2"
        PresetDemoFolder(3) = ".\tools\Preset\PreDemo3"
        PresetDemoFolder(4) = ".\tools\Preset\PreDemo4"
        PresetDemoFolder(5) = ".\tools\Preset\PreDemo5"
        PresetDemoFolder(6) = ".\tools\Preset\PreDemo6"

        ' "-----" marks "none". The later checks compare against it, so a preset name stays
        ' "-----" when its folder or file is missing.
        PresetPlaylistName(0) = "-----"
        PresetPlaylistName(1) = "-----"
        PresetPlaylistName(2) = "-----"
        PresetPlaylistName(3) = "-----"
        PresetPlaylistName(4) = "-----"
        PresetPlaylistName(5) = "-----"
        PresetPlaylistName(6) = "-----"
        PresetSoundRomName(0) = "-----"
        PresetSoundRomName(1) = "-----"
        PresetSoundRomName(2) = "-----"
        PresetSoundRomName(3) = "-----"
        PresetSoundRomName(4) = "-----"
        PresetSoundRomName(5) = "-----"
        PresetSoundRomName(6) = "-----"
        PresetSoundRomPath(0) = "-----"
        PresetSoundRomPath(1) = "-----"
        PresetSoundRomPath(2) = "-----"
        PresetSoundRomPath(3) = "-----"
        PresetSoundRomPath(4) = "-----"
        PresetSoundRomPath(5) = "-----"
        PresetSoundRomPath(6) = "-----"

        ' The custom folder is read later only when it contains a playlist.txt.
        CustomFolderPath(0) = ".\tools\Custom\Demo0"
        CustomFolderPath(1) = ".\tools\Custom\Demo1"
        CustomFolderPath(2) = ".\tools\Custom\Demo2"
        CustomFolderPath(3) = ".\tools\Custom\Demo3"
        CustomFolderPath(4) = ".\tools\Custom\Demo4"
        CustomFolderPath(5) = ".\tools\Custom\Demo5"
        CustomFolderPath(6) = ".\tools\Custom\Demo6"


        ''###volume comboBox, number(1: 0dB:Max...29:-63dB:Min)-->volume value(0x7F...0x00)
        volume_value(0) = "0x7F"
        ' Index i here matches volume_db(i) and combo item i. The value drops by 1 for each 0.5 dB
        ' step, from 0x7F at index 0 to 0x6D at index 18 (-9 dB). After that the steps are larger,
        ' and index 29 (0x00) means no sound.
        volume_value(1) = "0x7E"
        volume_value(2) = "0x7D"
        volume_value(3) = "0x7C"
        volume_value(4) = "0x7B"
        volume_value(5) = "0x7A"
        volume_value(6) = "0x79"
        volume_value(7) = "0x78"
        volume_value(8) = "0x77"
        volume_value(9) = "0x76"
        volume_value(10) = "0x75"
        volume_value(11) = "0x74"
        volume_value(12) = "0x73"
        volume_value(13) = "0x72"
        volume_value(14) = "0x71"
        volume_value(15) = "0x70"
        volume_value(16) = "0x6F"
        volume_value(17) = "0x6E"
        volume_value(18) = "0x6D"
        volume_value(19) = "0x67"
        volume_value(20) = "0x61"
        volume_value(21) = "0x5B"
        volume_value(22) = "0x4F"
        volume_value(23) = "0x43"
        volume_value(24) = "0x37"
        volume_value(25) = "0x2B"
        volume_value(26) = "0x1F"
        volume_value(27) = "0x13"
        volume_value(28) = "0x01"
        volume_value(29) = "0x00"


        ' These labels must stay in the same order as volume_value, because a combo item's
        ' position is the key into both tables.
        volume_db(0) = "  0.0db:Max"
        volume_db(1) = "- 0.5db"
        volume_db(2) = "- 1.0db"
        volume_db(3) = "- 1.5db"
        volume_db(4) = "- 2.0db"
        volume_db(5) = "- 2.5db"
        volume_db(6) = "- 3.0db"
        volume_db(7) = "- 3.5db"
        volume_db(8) = "- 4.0db"
        volume_db(9) = "- 4.5db"
        volume_db(10) = "- 5.0db"
        volume_db(11) = "- 5.5db"
        volume_db(12) = "- 6.0db"
        volume_db(13) = "- 6.5db"
        volume_db(14) = "- 7.0db"
        volume_db(15) = "- 7.5db"
        volume_db(16) = "- 8.0db"
        volume_db(17) = "- 8.5db"
        volume_db(18) = "- 9.0db"
        volume_db(19) = "-12.0db"
        volume_db(20) = "-15.0db"
        volume_db(21) = "-18.0db"
        volume_db(22) = "-24.0db"
        volume_db(23) = "-30.0db"
        volume_db(24) = "-36.0db"
        volume_db(25) = "-42.0db"
        volume_db(26) = "-48.0db"
        volume_db(27) = "-54.0db"
        volume_db(28) = "-63.0db:Min"
        volume_db(29) = "No Sound"    ' number"30"

        ''initialize #combobox for volume #####################################################
        For n = 0 To 13
            ' Items are added from 0 to 29 in order, so a box's item index equals the volume_value
            ' index for that label.
            With ArrComboBox_Vol(n)
                .Items.Add(volume_db(0))
                .Items.Add(volume_db(1))
                .Items.Add(volume_db(2))
                .Items.Add(volume_db(3))
                .Items.Add(volume_db(4))
                .Items.Add(volume_db(5))
                .Items.Add(volume_db(6))
                .Items.Add(volume_db(7))
                .Items.Add(volume_db(8))
                .Items.Add(volume_db(9))
                .Items.Add(volume_db(10))
                .Items.Add(volume_db(11))
                .Items.Add(volume_db(12))
                .Items.Add(volume_db(13))
                .Items.Add(volume_db(14))
                .Items.Add(volume_db(15))
                .Items.Add(volume_db(16))
                .Items.Add(volume_db(17))
                .Items.Add(volume_db(18))
                .Items.Add(volume_db(19))
                .Items.Add(volume_db(20))
                .Items.Add(volume_db(21))
                .Items.Add(volume_db(22))
                .Items.Add(volume_db(23))
                .Items.Add(volume_db(24))
                .Items.Add(volume_db(25))
                .Items.Add(volume_db(26))
                .Items.Add(volume_db(27))
                .Items.Add(volume_db(28))
                .Items.Add(volume_db(29))
            End With
        Next

        ''show preset data for initialize soundrom#################################
        PlaylistMode = 0

        ' If a folder holds several .bin or .txt files, each one found overwrites the previous, so
        ' the last one enumerated wins. Slots with no preset folder keep "-----".
        For n = 0 To 6
            If Directory.Exists(PresetDemoFolder(n)) Then
                Dim DirectoryFiles_SoundROM As String() = Directory.GetFiles(PresetDemoFolder(n), "*.bin", SearchOption.TopDirectoryOnly)
                '"*.bin",..... only one file, and it is a name on preset "playlist.txt" 
                For Each pathfile In DirectoryFiles_SoundROM
                    PresetSoundRomPath(n) = pathfile
                    PresetSoundRomName(n) = Path.GetFileNameWithoutExtension(pathfile) 'file extension is deleted.
                Next
                Dim DirectoryFiles_Preset As String() = Directory.GetFiles(PresetDemoFolder(n), "*.txt", SearchOption.TopDirectoryOnly)
                '"*.txt"  only one file, and it is a name on preset SoundROM 
                For Each pathfile_txt In DirectoryFiles_Preset
                    PresetPlaylistPath(n) = pathfile_txt
                    PresetPlaylistName(n) = Path.GetFileNameWithoutExtension(pathfile_txt) 'file extension is deleted.
                Next
                '##preventing from saving different names data on manual operation
                If PresetPlaylistName(n) <> PresetSoundRomName(n) Then
                    ' The warning also appears when only one of the two files exists, because the
                    ' missing one is still "-----" and so the names differ.
                    MessageBox.Show("preset ROM name and playlist name should be same, please check " & PresetDemoFolder(n) & "Folder", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Next

        ''read the path of demo x from the config file.#############################
        For n = 0 To 6

            ' The whole config file is read again for each slot, decoded as Shift_JIS. If several
            ' lines match a slot's prefix, each overwrites the last, so the last matching line
            ' decides ROM_Path.
            Dim ReadText As String() = File.ReadAllLines(configfile, Encoding.GetEncoding("shift_jis"))
            For Each cur_line As String In ReadText
                If cur_line.IndexOf(Project_Description(n)) >= 0 Then
                    ' The path is taken as everything after the prefix's length. Because the
                    ' prefix ends with "=", nothing of it is left in the path.
                    ROM_Path(n) = cur_line.Substring(Project_Description(n).Length, cur_line.Length - (Project_Description(n)).Length)
                    ArrComboBox_path(n).Text = ROM_Path(n)
                    ' The config value is kept apart from ROM_Path so it can be offered as a combo
                    ' box item below, even after the user picks another path.
                    ROM_path_on_config(n) = ROM_Path(n)
                    ''input SoundROM information (TimeStamp,SoundROMSize, Sentences, Phrases)
                    '##### show SoundROM Info on form ########################
                    If ROM_Path(n) <> "" And ROM_Path(n) <> "-----" Then
                        ''## initialize ###### if SoundROM is same on preset, information will be displayed on initialization.
                        If ROM_Path(n) = PresetSoundRomName(n) Then
                            ' A config value equal to the preset ROM name is a bare name, not a
                            ' path, so the file is taken from the slot's preset folder.
                            ' Get_ROMinfo's four items are used as time stamp, size, sentence
                            ' count and phrase count.
                            SoundROMInfo = Get_ROMinfo(PresetDemoFolder(n) & "\" & PresetSoundRomName(n) & ".bin")
                            TimeStampInfo = SoundROMInfo.Item1
                            SoundROMSizeInfo = SoundROMInfo.Item2
                            NumOfSentenceInfo = SoundROMInfo.Item3
                            NumOfPhraseInfo = SoundROMInfo.Item4
                        ElseIf File.Exists(ROM_Path(n)) Then  ''if the file exists, its information is shown.
                            SoundROMInfo = Get_ROMinfo(ROM_Path(n))
                            TimeStampInfo = SoundROMInfo.Item1
                            SoundROMSizeInfo = SoundROMInfo.Item2
                            NumOfSentenceInfo = SoundROMInfo.Item3
                            NumOfPhraseInfo = SoundROMInfo.Item4
                        Else
                            ' When the config names a file that no longer exists, "No SoundROM" is
                            ' shown and the other fields are cleared.
                            TimeStampInfo = "No SoundROM"
                            SoundROMSizeInfo = ""
                            NumOfSentenceInfo = ""
                            NumOfPhraseInfo = ""
                        End If
                        ArrTextBox_TimeStamp(n).Text = TimeStampInfo
                        ' Val turns the size string into a number and "#,###" adds thousands
                        ' separators, so "1048576" becomes "1,048,576". An empty size gives Val 0,
                        ' which this format shows as an empty string.
                        ArrTextBox_SoundROMSize(n).Text = Format(Val(SoundROMSizeInfo), "#,###") ''Text format the number
                        ArrTextBox_Sentences(n).Text = NumOfSentenceInfo
                        ArrTextBox_Phrases(n).Text = NumOfPhraseInfo
                    End If
                End If
            Next
            ''end for n=0~6 
        Next


        ''set demox_path on combobox (PresetSoundRomName(n), ROM_path_on_config)#######################
        For n = 0 To 6
            With ArrComboBox_path(n)
                ' The list order is preset name, then the config path, then "-----", so the user
                ' can always pick "none".
                If PresetSoundRomName(n) <> "-----" Then
                    .Items.Add(PresetSoundRomName(n))
                End If

                If ROM_path_on_config(n) <> "-----" Then
                    .Items.Add(ROM_path_on_config(n))
                End If
                .Items.Add("-----")
                ' The text is set after the items are added, which restores the path read from the
                ' config. If no config line matched, ROM_Path(n) was never assigned for this slot.
                .Text = ROM_Path(n)
            End With
        Next


        ''set demox_playlist and Vol value on textbox.#######################################################
        For n = 0 To 6
            ' With no ROM selected, both playlists and both volumes show "-----".
            If ArrComboBox_path(n).Text = "" Or ArrComboBox_path(n).Text = "-----" Then
                ArrTextBox_playlist_CH0(n).Text = "-----"
                ArrTextBox_playlist_CH1(n).Text = "-----"
                ArrComboBox_Vol_CH0(n).Text = "-----"
                ArrComboBox_Vol_CH1(n).Text = "-----"
            ElseIf ArrComboBox_path(n).Text = PresetSoundRomName(n) And File.Exists(PresetDemoFolder(n) & "\" & PresetSoundRomName(n) & ".txt") Then
                Dim DirectoryFiles_Soundrom As String() = Directory.GetFiles(PresetDemoFolder(n), "*.txt", SearchOption.AllDirectories)
                '"*.txt" only one file, and it is a name of preset SoundROM 
                For Each pathfile As String In DirectoryFiles_Soundrom
                    Dim ReadText As String() = File.ReadAllLines(pathfile)
                    For Each cur_line As String In ReadText
                        If cur_line.IndexOf("VOLUME_CH0") >= 0 Then
                            ' Substring(11) skips the 10 characters of "VOLUME_CH0" plus one
                            ' separator. For example, "VOLUME_CH0,0x7F" passes "0x7F" to
                            ' Set_VOLUME_value2db, which supplies the combo text.
                            ArrComboBox_Vol_CH0(n).Text = Set_VOLUME_value2db(cur_line.Substring(11))
                        ElseIf cur_line.IndexOf("VOLUME_CH1") >= 0 Then
                            ArrComboBox_Vol_CH1(n).Text = Set_VOLUME_value2db(cur_line.Substring(11))
                        End If
                    Next
                Next
            ElseIf File.Exists(CustomFolderPath(n) & "\playlist.txt") Then
                ' This branch runs only when playlist.txt exists, but it then reads every .txt
                ' file in the custom folder and its subfolders. A key found in a later file
                ' overwrites the earlier value.
                Dim DirectoryFiles_Soundrom As String() = Directory.GetFiles(CustomFolderPath(n), "*.txt", SearchOption.AllDirectories)
                For Each pathfile As String In DirectoryFiles_Soundrom
                    Dim ReadText As String() = File.ReadAllLines(pathfile)
                    For Each cur_line As String In ReadText
                        If cur_line.IndexOf("PLAY_LIST_CH0") >= 0 Then
                            ' Substring(14) skips the 13 characters of "PLAY_LIST_CH0" plus one
                            ' separator, leaving the playlist text.
                            ArrTextBox_playlist_CH0(n).Text = cur_line.Substring(14)
                        ElseIf cur_line.IndexOf("PLAY_LIST_CH1") >= 0 Then
                            ArrTextBox_playlist_CH1(n).Text = cur_line.Substring(14)
                        ElseIf cur_line.IndexOf("VOLUME_CH0") >= 0 Then
                            ArrComboBox_Vol_CH0(n).Text = Set_VOLUME_value2db(cur_line.Substring(11))
                        ElseIf cur_line.IndexOf("VOLUME_CH1") >= 0 Then
                            ArrComboBox_Vol_CH1(n).Text = Set_VOLUME_value2db(cur_line.Substring(11))
                        End If
                    Next
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each search button passes only its slot index, and Browse_Soundrom does the rest of the work
    ''' for that slot.
    ''' </summary>
    Private Sub Button_search_path_demo0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0_SearchPath.Click
        Call Browse_Soundrom(0)
    End Sub

    Private Sub Button_search_path_demo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1_SearchPath.Click
        Call Browse_Soundrom(1)
    End Sub

    Private Sub Button_search_path_demo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2_SearchPath.Click
        Call Browse_Soundrom(2)
    End Sub

    Private Sub Button_search_path_demo3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3_SearchPath.Click
        Call Browse_Soundrom(3)
    End Sub

    Private Sub Button_search_path_demo4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4_SearchPath.Click
        Call Browse_Soundrom(4)
    End Sub

    Private Sub Button_search_path_demo5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5_SearchPath.Click
        Call Browse_Soundrom(5)
    End Sub

    Private Sub Button_search_path_demo6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6_SearchPath.Click
        Call Browse_Soundrom(6)
    End Sub

End Class
