' Handles the per-slot buttons of the sound ROM form for slots 0 to 6. Most click handlers only
' forward their slot number to a shared routine, which checks the slot and then either launches
' the write batch or opens the playlist, parameter, update or read-back window. WriteROM,
' GoTo_UpdateROM and Set_ReadOut compare the combo box selection with the path saved in configfile
' under the slot's name, and refuse with a message when they differ, so a selection must be saved
' before it is used. Before a write, the playlists of all slots are joined into finalplaylist in
' slot order, each read and written as shift_jis. The child windows receive the slot's name,
' number or paths through their fields before Show is called.
Imports System.IO
Imports System.Diagnostics
Imports System.Text


Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each WriteROM handler passes the slot's Project_Address entry as the target address,
    ''' together with its slot number.
    ''' </summary>
    Private Sub WriteROM2_Click(sender As Object, e As EventArgs) Handles Button2_WriteROM.Click
        WriteROM(Project_Address(2), 2)
    End Sub
    Private Sub WriteROM3_Click(sender As Object, e As EventArgs) Handles Button3_WriteROM.Click
        WriteROM(Project_Address(3), 3)
    End Sub
    Private Sub WriteROM4_Click(sender As Object, e As EventArgs) Handles Button4_WriteROM.Click
        WriteROM(Project_Address(4), 4)
    End Sub
    Private Sub WriteROM5_Click(sender As Object, e As EventArgs) Handles Button5_WriteROM.Click
        WriteROM(Project_Address(5), 5)
    End Sub
    Private Sub WriteROM6_Click(sender As Object, e As EventArgs) Handles Button6_WriteROM.Click
        WriteROM(Project_Address(6), 6)
    End Sub
    ''' <summary>
    ''' Waddress becomes the batch file's second argument. demo_number holds the slot digit as a
    ''' String and indexes the per-slot tables and controls.
    ''' </summary>
    Public Sub WriteROM(Waddress As String, demo_number As String)
        
        Dim ChosenROM As String = ""
        Dim text As String = ""
        Dim configROM As String = ""
        ChosenROM = ArrComboBox_path(demo_number).Text
        ' The last config line starting with the slot's name wins. The saved path is taken from
        ' after its Project_Description, so a matching line shorter than that throws.
        For Each TextLine As String In System.IO.File.ReadAllLines(configfile, System.Text.Encoding.GetEncoding("shift_jis"))
            If (TextLine.IndexOf(ProjectName(demo_number)) = 0) Then

                configROM = TextLine.Substring(Project_Description(demo_number).Length)

            End If
        Next

        ' finalplaylist is deleted and rebuilt on every call, before the save check, so it is
        ' replaced even when the write is then refused. File.Delete does not throw when the file
        ' is absent.
        File.Delete(finalplaylist)

        ' All seven slots are joined, not only the one being written, in order 0 to 6. A slot
        ' whose selection is empty or "-----" adds nothing, and a slot whose source text file is
        ' missing is skipped silently.
        For i As Integer = 0 To 6

            If (ArrComboBox_path(i).Text <> "") Then
                If (ArrComboBox_path(i).Text <> "-----") Then
                    ' A selection equal to the slot's preset name takes the preset text file from
                    ' PresetDemoFolder. Any other selection takes playlist.txt from the slot's
                    ' custom folder.
                    If (PresetSoundRomName(i) = ArrComboBox_path(i).Text) Then
                        If (File.Exists(PresetDemoFolder(i) + "\" + PresetSoundRomName(i) + ".txt")) Then
                            ' Append mode True makes each slot's lines follow those of earlier
                            ' slots. A writer is opened and closed per slot, so the file is not
                            ' held open between slots.
                            Dim playlistWriter As StreamWriter = New StreamWriter(finalplaylist, True, System.Text.Encoding.GetEncoding("shift_jis"))
                            ' The source is read and written out in the shift_jis it is kept in.
                            For Each TextLine As String In System.IO.File.ReadAllLines(PresetDemoFolder(i) + "\" + PresetSoundRomName(i) + ".txt", System.Text.Encoding.GetEncoding("shift_jis"))

                                playlistWriter.WriteLine(TextLine)
                            Next

                            playlistWriter.Close()
                        End If
                    Else
                        If File.Exists(CustomFolderPath(i) + "\playlist.txt") Then
                            Dim playlistWriter As StreamWriter = New StreamWriter(finalplaylist, True, System.Text.Encoding.GetEncoding("shift_jis"))
                            For Each TextLine As String In System.IO.File.ReadAllLines(CustomFolderPath(i) + "\playlist.txt", System.Text.Encoding.GetEncoding("shift_jis"))

                                playlistWriter.WriteLine(TextLine)
                            Next

                            playlistWriter.Close()
                        End If
                    End If
                End If
            End If

        Next

        ' The comparison is exact and case-sensitive. With no matching config line configROM stays
        ' empty, so any non-empty selection is refused.
        If (ChosenROM = configROM) Then

            ' For a preset selection the batch receives PresetSoundRomPath, because the combo text
            ' then holds only the preset name.
            If (PresetSoundRomName(demo_number) = ArrComboBox_path(demo_number).Text) Then

                ' Both arguments are wrapped in double quotes, so a path such as C:\my roms\a.bin
                ' reaches the batch as one first argument.
                text = String.Format(" ""{0}"" ""{1}"" ", PresetSoundRomPath(demo_number), Waddress)
                ' The batch path is relative to the current working directory. Process.Start
                ' returns without waiting, so this method ends while the write may still be
                ' running.
                Process.Start(".\tools\Write_playlist_ROM.bat", text)

            Else
                text = String.Format(" ""{0}"" ""{1}"" ", ArrComboBox_path(demo_number).Text, Waddress)
                Process.Start(".\tools\Write_playlist_ROM.bat", text)
            End If
        Else
            MessageBox.Show("Please save before writing, canceled to write", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)


        End If
    End Sub

    Private Sub Button_set_playlist_demo0_Click(sender As Object, e As EventArgs) Handles Button0_SetPlaylist.Click
        GoTo_Set_Playlist(0)
    End Sub
    Private Sub Button_set_playlist_demo1_Click(sender As Object, e As EventArgs) Handles Button1_SetPlaylist.Click
        GoTo_Set_Playlist(1)
    End Sub
    Private Sub Button_set_playlist_demo2_Click(sender As Object, e As EventArgs) Handles Button2_SetPlaylist.Click
        GoTo_Set_Playlist(2)
    End Sub
    Private Sub Button_set_playlist_demo3_Click(sender As Object, e As EventArgs) Handles Button3_SetPlaylist.Click
        GoTo_Set_Playlist(3)
    End Sub
    Private Sub Button_set_playlist_demo4_Click(sender As Object, e As EventArgs) Handles Button4_SetPlaylist.Click
        GoTo_Set_Playlist(4)
    End Sub
    Private Sub Button_set_playlist_demo5_Click(sender As Object, e As EventArgs) Handles Button5_SetPlaylist.Click
        GoTo_Set_Playlist(5)
    End Sub
    Private Sub Button_set_playlist_demo6_Click(sender As Object, e As EventArgs) Handles Button6_SetPlaylist.Click
        GoTo_Set_Playlist(6)
    End Sub
    ''' <summary>
    ''' Opens the playlist editor only for a custom selection. Empty, "-----" and preset selections
    ''' each get a warning and change nothing.
    ''' </summary>
    Public Sub GoTo_Set_Playlist(demo_number As String)
        If (ArrComboBox_path(demo_number).Text = "") Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If (ArrComboBox_path(demo_number).Text = "-----") Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If (PresetSoundRomName(demo_number) = ArrComboBox_path(demo_number).Text) Then
            MessageBox.Show("Preset playlist cannot be modified.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The shared set_Demo_playlist and the label are set before Show, and the editor's
            ' channel handler is then run directly, after the slot name is in place.
            set_Demo_playlist = ProjectName(demo_number)
            set_playlist.Playlist_Demo.Text = set_Demo_playlist
            set_playlist.Show()
            set_playlist.ComboBox_set_playlist_ch_SelectedIndexChanged()
        End If
    End Sub

    Private Sub Setting0_Click(sender As Object, e As EventArgs) Handles Button0_Setting.Click
        GoTo_Setting(0)
    End Sub
    Private Sub Setting1_Click(sender As Object, e As EventArgs) Handles Button1_Setting.Click
        GoTo_Setting(1)
    End Sub
    Private Sub Setting2_Click(sender As Object, e As EventArgs) Handles Button2_Setting.Click
        GoTo_Setting(2)
    End Sub
    Private Sub Setting3_Click(sender As Object, e As EventArgs) Handles Button3_Setting.Click
        GoTo_Setting(3)
    End Sub
    Private Sub Setting4_Click(sender As Object, e As EventArgs) Handles Button4_Setting.Click
        GoTo_Setting(4)
    End Sub
    Private Sub Setting5_Click(sender As Object, e As EventArgs) Handles Button5_Setting.Click
        GoTo_Setting(5)
    End Sub
    Private Sub Setting6_Click(sender As Object, e As EventArgs) Handles Button6_Setting.Click
        GoTo_Setting(6)
    End Sub

    ''' <summary>
    ''' The settings window opens only when the slot's custom folder holds playlist.txt. The slot
    ''' number itself goes over through demo_number_para.
    ''' </summary>
    Public Sub GoTo_Setting(demo_number As String)
        If (File.Exists(CustomFolderPath(demo_number) + "\playlist.txt")) Then
            parameter.Vol_Demo.Text = ProjectName(demo_number)
            parameter.demo_number_para = demo_number
            parameter.Show()
        Else
            MessageBox.Show(ProjectName(demo_number) + " is not set custom SoundROM.",
                            "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub UpdateAddROM0_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(0)
    End Sub
    Private Sub UpdateAddROM1_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(1)
    End Sub
    Private Sub UpdateAddROM2_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(2)
    End Sub
    Private Sub UpdateAddROM3_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(3)
    End Sub
    Private Sub UpdateAddROM4_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(4)
    End Sub
    Private Sub UpdateAddROM5_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(5)
    End Sub
    Private Sub UpdateAddROM6_Click(sender As Object, e As EventArgs)
        GoTo_UpdateROM(6)
    End Sub
    ''' <summary>
    ''' Both file checks run before any field of the update window is set. Replace changes every
    ''' occurrence of ROMImage and is case-sensitive, so a path without it keeps its folder and only
    ''' gets the .txt extension.
    ''' </summary>
    Public Sub GoTo_UpdateROM(demo_number As String)
        Dim ChosenROM As String = ArrComboBox_path(demo_number).Text


        ' E5001 reports that the selected image file is missing, and E5002 that its derived
        ' playlist is missing.
        If File.Exists(ChosenROM) <> True Then
            MessageBox.Show("No " + ProjectName(demo_number) + " SoundROM.Error Code:E5001", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The playlist path is derived from the image path: ROMImage becomes PlayList and the
        ' extension becomes .txt. For example, "D:\bin\ROMImage\demo.bin" becomes
        ' "D:\bin\PlayList\demo.txt".
        If File.Exists(Path.ChangeExtension(ChosenROM.Replace("ROMImage", "PlayList"), "txt")) <> True Then
            MessageBox.Show("No " + ProjectName(demo_number) + " Playlist.Error Code:E5002", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' These fields are filled before the save check. ExistSoundROM_Path is set, and the window
        ' shown, only when the selection matches the saved entry.
        Additional_SoundROM_Update.SoundROM_Demo.Text = ProjectNameUpdate(demo_number)
        Additional_SoundROM_Update.demo_number_add = demo_number

        Dim configROM As String = ""

        ' Opening tempfile with append False and closing it without writing leaves it empty.
        ' Nothing from the config loop goes into it.
        Dim tempWriter As StreamWriter = New StreamWriter(tempfile, False, System.Text.Encoding.GetEncoding("shift_jis"))

        For Each TextLine As String In System.IO.File.ReadAllLines(configfile, System.Text.Encoding.GetEncoding("shift_jis"))
            If (TextLine.IndexOf(ProjectName(demo_number)) = 0) Then
                configROM = TextLine.Substring(Project_Description(demo_number).Length)
            End If
        Next
        tempWriter.Close()
        ' As in WriteROM, this is an exact match against the last config line for the slot, so an
        ' unsaved selection never opens the update window.
        If ChosenROM = configROM Then

            ' ExistSoundROM_Path receives the image path, not the derived playlist path.
            Additional_SoundROM_Update.ExistSoundROM_Path = ChosenROM
            Additional_SoundROM_Update.Show()

        Else

            MessageBox.Show("Please save before writing, canceled to write", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub Cancel_path_Click(sender As Object, e As EventArgs) Handles Cancel_path.Click
        Me.Close()
    End Sub

    Private Sub BacktoDefault_Click(sender As Object, e As EventArgs) Handles BacktoDefault.Click
        Dim Result As DialogResult
        ' The default button is the second one, No, so pressing Enter keeps the existing settings.
        Result = MessageBox.Show("Back to default seeting, OK to delete existing setting?", "Check", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If (Result = DialogResult.Yes) Then
            ' Only Yes deletes the read-back files; No and Cancel keep them. GetFiles throws if the
            ' ReadOut folder does not exist.
            For Each fPaths As String In Directory.GetFiles(".\ReadOut\")
                ' GetFiles lists only top-level files, so any subfolders of ReadOut are left in
                ' place.
                File.Delete(fPaths)
            Next

            ' The tools folder, write batch included, is deleted recursively, and this throws if
            ' the folder is absent. CopyDirectory then rebuilds it from tools_init, and the
            ' restart message appears only after the copy succeeds.
            IO.Directory.Delete(".\tools", True)

            My.Computer.FileSystem.CopyDirectory(".\tools_init", ".\tools", True)

            MessageBox.Show(Me, "Please close this tool, and start up again.")

        ElseIf (Result = DialogResult.No) Then


        End If
    End Sub

    ''' <summary>
    ''' Each ReadOut handler passes the slot's size box text and path box text. The path is shown as
    ''' OriginalPath in the read-back window.
    ''' </summary>
    Private Sub ReadOut0_Click(sender As Object, e As EventArgs) Handles ReadOut0.Click
        Set_ReadOut(0, TextBox0_SoundROMSize.Text, ComboBox0_path.Text)
    End Sub
    Private Sub ReadOut1_Click(sender As Object, e As EventArgs) Handles ReadOut1.Click
        Set_ReadOut(1, TextBox1_SoundROMSize.Text, ComboBox1_path.Text)
    End Sub
    Private Sub ReadOut2_Click(sender As Object, e As EventArgs) Handles ReadOut2.Click
        Set_ReadOut(2, TextBox2_SoundROMSize.Text, ComboBox2_path.Text)
    End Sub

    Private Sub ReadOut3_Click(sender As Object, e As EventArgs) Handles ReadOut3.Click
        Set_ReadOut(3, Me.TextBox3_SoundROMSize.Text, Me.ComboBox3_path.Text)
    End Sub

    Private Sub ReadOut4_Click(sender As Object, e As EventArgs) Handles ReadOut4.Click
        Set_ReadOut(4, Me.TextBox4_SoundROMSize.Text, Me.ComboBox4_path.Text)
    End Sub

    Private Sub ReadOut5_Click(sender As Object, e As EventArgs) Handles ReadOut5.Click
        Set_ReadOut(5, Me.TextBox5_SoundROMSize.Text, Me.ComboBox5_path.Text)
    End Sub

    Private Sub ReadOut6_Click(sender As Object, e As EventArgs) Handles ReadOut6.Click
        Set_ReadOut(6, Me.TextBox6_SoundROMSize.Text, Me.ComboBox6_path.Text)
    End Sub
    ''' <summary>
    ''' The save check runs before the empty checks. So a slot with no saved entry and an empty
    ''' selection passes the save check, then is stopped by the empty check with the write-first
    ''' message.
    ''' </summary>
    Public Sub Set_ReadOut(demo_number As String, SoundROM_size As String, SoundROM_path As String)
        Dim ChosenROM As String = ""
        Dim configROM As String = ""
        ChosenROM = ArrComboBox_path(demo_number).Text

        For Each TextLine As String In System.IO.File.ReadAllLines(configfile, System.Text.Encoding.GetEncoding("shift_jis"))
            If (TextLine.IndexOf(ProjectName(demo_number)) = 0) Then
                configROM = TextLine.Substring(Project_Description(demo_number).Length)
            End If
        Next
        If (ChosenROM <> configROM) Then
            MessageBox.Show("Please save before read/compare.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If (ArrComboBox_path(demo_number).Text = "") Then
            MessageBox.Show("Please write SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If (ArrComboBox_path(demo_number).Text = "-----") Then
            MessageBox.Show("Please write SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ReadOut.DemoNumber.Text = ProjectName(demo_number)
        ReadOut.StartAddress.Text = Project_Address(demo_number)
        ReadOut.SoundROMSize.Text = SoundROM_size
        ReadOut.OriginalPath.Text = SoundROM_path
        ' demo_number is joined as text, so slot 3 stores to .\ReadOut\SoundROM3.bin. These are
        ' the files that BacktoDefault deletes.
        ReadOut.StorePath.Text = ".\ReadOut\SoundROM" + demo_number + ".bin"

        ' Both indicators are reset to white before Show, so a colour left from an earlier read
        ' does not show for the new slot.
        ReadOut.Size_check.BackColor = Color.White
        ReadOut.Data_check.BackColor = Color.White

        ReadOut.Show()
    End Sub

End Class
