' Lets the user view and edit playback settings kept as KEY,value lines in playlist.txt, inside
' the folder that SoundROMUpdateTool.CustomFolderPath gives for demo_number_para. On load, the
' combo boxes are filled with display texts, and then each keyed line found in the folder's text
' files sets a box through the value2description lookups. Saving rewrites playlist.txt line by
' line: each keyed line gets the box's text converted back through the description2value lookups,
' and every other line is copied as is. demo_number_para must be set before the form loads,
' because both handlers build their paths from it.
Imports System.IO
Public Class parameter
    Private playlist_Stop(2) As String
    Private playlist_Pause(2) As String
    Private playlist_Mute(2) As String
    Private playlist_Repeat(2) As String
    Private playlist_Speed As String
    ''' <summary>
    ''' repeat_description and repeat_value are parallel tables in which index i pairs a combo box
    ''' text with the value stored in the file, e.g. index 1 pairs "  2 time" with "2". Only indices
    ''' 0 to 7 are filled and searched.
    ''' </summary>
    Private repeat_description(8) As String
    Private repeat_value(8) As String
    ''' <summary>
    ''' Parallel speed tables for indices 0 to 10, e.g. index 2 pairs " 85%" with "85".
    ''' </summary>
    Private speed_description(11) As String
    Private speed_value(11) As String
    ''' <summary>
    ''' Passed to SoundROMUpdateTool.CustomFolderPath to locate the folder holding playlist.txt, so
    ''' the caller must set it before the form is shown.
    ''' </summary>
    Public demo_number_para As String
    Private Sub parameter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Immediately As String = "Immediately"
        Dim After_Current_Phrase As String = "After Current Phrase"

        ' Stop, pause and mute on both channels all offer the same two texts, which
        ' mode_description2value maps to "0" and "1".
        With Combobox_SelectStopMode_CH0
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With
        With Combobox_SelectStopMode_CH1
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With

        With Combobox_SelectPauseMode_CH0
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With
        With Combobox_SelectPauseMode_CH1
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With

        With Combobox_SelectMuteMode_CH0
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With
        With Combobox_SelectMuteMode_CH1
            .Items.Add(Immediately)
            .Items.Add(After_Current_Phrase)
        End With

        ' Lookups compare the exact text, leading spaces included.
        repeat_description(0) = "  1 time"
        repeat_description(1) = "  2 time"
        repeat_description(2) = "  3 time"
        repeat_description(3) = "  4 time"
        repeat_description(4) = "  5 time"
        repeat_description(5) = "  6 time"
        repeat_description(6) = "254 time"
        repeat_description(7) = "forever"

        repeat_value(0) = "1"
        repeat_value(1) = "2"
        repeat_value(2) = "3"
        repeat_value(3) = "4"
        repeat_value(4) = "5"
        repeat_value(5) = "6"
        repeat_value(6) = "0xFE"
        repeat_value(7) = "0xFF"

        ' Both repeat boxes list the eight texts in table order, so a box index equals the table
        ' index.
        Dim i As Integer
        For i = 0 To 7
            Combobox_SelectRepeat_CH0.Items.Add(repeat_description(i))
        Next i

        For i = 0 To 7
            Combobox_SelectRepeat_CH1.Items.Add(repeat_description(i))
        Next i

        speed_description(0) = " 75%(Slow)"
        speed_description(1) = " 80%"
        speed_description(2) = " 85%"
        speed_description(3) = " 90%"
        speed_description(4) = " 95%"
        speed_description(5) = "100%"
        speed_description(6) = "105%"
        speed_description(7) = "110%"
        speed_description(8) = "115%"
        speed_description(9) = "120%"
        speed_description(10) = "125%(Fast)"

        speed_value(0) = "75"
        speed_value(1) = "80"
        speed_value(2) = "85"
        speed_value(3) = "90"
        speed_value(4) = "95"
        speed_value(5) = "100"
        speed_value(6) = "105"
        speed_value(7) = "110"
        speed_value(8) = "115"
        speed_value(9) = "120"
        speed_value(10) = "125"

        ' Only channel 0 has a speed box, matching the single SPEED key in the file.
        For i = 0 To 10
            Combobox_SelectSpeed_CH0.Items.Add(speed_description(i))
        Next i

        ' When playlist.txt is missing, nothing is preloaded and the boxes start with no text.
        ' When it exists, every .txt file under the folder, subfolders included, is scanned, so a
        ' key in any of them sets its box, and a file read later overrides one read earlier.
        If File.Exists(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt") Then

            Dim dirs As String() = System.IO.Directory.GetFiles(SoundROMUpdateTool.CustomFolderPath(demo_number_para), "*.txt", System.IO.SearchOption.AllDirectories)
            Dim file_path As String
            For Each file_path In dirs
                Dim lines As String()
                lines = File.ReadAllLines(file_path)
                For Each line As String In lines

                    ' Each Substring start is the key's length plus its comma: "STOP_TYPE_CH0," is
                    ' 14 characters, so "STOP_TYPE_CH0,1" yields "1". A key is found anywhere in
                    ' the line, and only the first matching branch runs.
                    If line.IndexOf("STOP_TYPE_CH0") >= 0 Then
                        Combobox_SelectStopMode_CH0.Text = mode_value2description(line.Substring(14))
                    ElseIf line.IndexOf("STOP_TYPE_CH1") >= 0 Then
                        Combobox_SelectStopMode_CH1.Text = mode_value2description(line.Substring(14))
                    ElseIf line.IndexOf("PAUSE_TYPE_CH0") >= 0 Then
                        ' "PAUSE_TYPE_CH0," is 15 characters, hence the larger offset.
                        Combobox_SelectPauseMode_CH0.Text = mode_value2description(line.Substring(15))
                    ElseIf line.IndexOf("PAUSE_TYPE_CH1") >= 0 Then
                        Combobox_SelectPauseMode_CH1.Text = mode_value2description(line.Substring(15))
                    ElseIf line.IndexOf("MUTE_TYPE_CH0") >= 0 Then
                        Combobox_SelectMuteMode_CH0.Text = mode_value2description(line.Substring(14))
                    ElseIf line.IndexOf("MUTE_TYPE_CH1") >= 0 Then
                        Combobox_SelectMuteMode_CH1.Text = mode_value2description(line.Substring(14))
                    ElseIf line.IndexOf("REPEAT_CH0") >= 0 Then
                        ' "REPEAT_CH0," is 11 characters. A value not in repeat_value shows as "
                        ' 1 time".
                        Combobox_SelectRepeat_CH0.Text = repeat_value2description(line.Substring(11))
                    ElseIf line.IndexOf("REPEAT_CH1") >= 0 Then
                        Combobox_SelectRepeat_CH1.Text = repeat_value2description(line.Substring(11))
                    ElseIf line.IndexOf("SPEED") >= 0 Then
                        ' "SPEED," is 6 characters. A value not in speed_value shows as "100%".
                        Combobox_SelectSpeed_CH0.Text = speed_value2description(line.Substring(6))
                    End If

                Next line

            Next file_path
        End If

    End Sub

    ''' <summary>
    ''' Only "0" and "1" are known, and any other value returns an empty string, which leaves the
    ''' box blank.
    ''' </summary>
    Public Function mode_value2description(mode As String) As String
        Dim mode_description_local As String = ""
        Select Case mode
            Case "0"
                mode_description_local = "Immediately"
            Case "1"
                mode_description_local = "After Current Phrase"
        End Select
        mode_value2description = mode_description_local
    End Function

    ''' <summary>
    ''' Inverse of mode_value2description. Any other text, a blank box included, returns "", so the
    ''' key is saved with an empty value.
    ''' </summary>
    Public Function mode_description2value(mode As String) As String
        Dim mode_value_local As String = ""
        Select Case mode
            Case "Immediately"
                mode_value_local = "0"
            Case "After Current Phrase"
                mode_value_local = "1"
        End Select
        mode_description2value = mode_value_local
    End Function

    ''' <summary>
    ''' The default is the number 1, which becomes "1" when stored in the string. The loop does not
    ''' stop at a match, but the descriptions are distinct, so at most one index matches. Text not
    ''' in the table saves as "1".
    ''' </summary>
    Public Function repeat_description2value(repeat_description_in As String) As String
        Dim repeat_value_local As String
        repeat_value_local = 1
        Dim i As Integer
        For i = 0 To 7
            If repeat_description_in = repeat_description(i) Then
                repeat_value_local = repeat_value(i)
            End If
        Next i
        repeat_description2value = repeat_value_local
    End Function

    ''' <summary>
    ''' Reverse lookup over the same eight pairs, e.g. "0xFF" gives "forever", and an unknown value
    ''' gives "  1 time".
    ''' </summary>
    Public Function repeat_value2description(repeat_value_in As String) As String
        Dim repeat_description_local As String
        repeat_description_local = "  1 time"
        Dim i As Integer
        For i = 0 To 7
            If repeat_value_in = repeat_value(i) Then
                repeat_description_local = repeat_description(i)
            End If
        Next i
        repeat_value2description = repeat_description_local
    End Function

    ''' <summary>
    ''' Falls back to "100" for any text not in speed_description, e.g. " 75%" without "(Slow)"
    ''' saves as "100".
    ''' </summary>
    Public Function speed_description2value(speed_description_in As String) As String
        Dim speed_value_local As String
        speed_value_local = 100
        Dim i As Integer
        For i = 0 To 10
            If speed_description_in = speed_description(i) Then
                speed_value_local = speed_value(i)
            End If
        Next i
        speed_description2value = speed_value_local
    End Function

    ''' <summary>
    ''' Returns the table text for an exact value match, so "75" gives " 75%(Slow)" and "70" gives
    ''' "100%".
    ''' </summary>
    Public Function speed_value2description(speed_value_in As String) As String
        Dim speed_description_local As String
        speed_description_local = "100%"
        Dim i As Integer
        For i = 0 To 10
            If speed_value_in = speed_value(i) Then
                speed_description_local = speed_description(i)
            End If
        Next i
        speed_value2description = speed_description_local
    End Function


    ''' <summary>
    ''' Only keys already present in playlist.txt are updated, and a missing key is not added. When
    ''' playlist.txt itself is missing, nothing is written.
    ''' </summary>
    Private Sub Save_Setting_Click(sender As Object, e As EventArgs) Handles Button_SaveSetting.Click
        If File.Exists(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt") Then
            Dim playlistW As StreamWriter
            Dim lines As String()
            lines = File.ReadAllLines(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt", System.Text.Encoding.GetEncoding("shift_jis"))
            ' The file is read, in the Shift_JIS it is kept in, before playlist1.txt is opened. The
            ' new content is written to playlist1.txt in Shift_JIS first, and then it replaces
            ' the original.
            playlistW = New StreamWriter(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist1.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
            For Each line As String In lines
                ' Matching here includes the comma, so a key is replaced only when the comma
                ' follows it. The rewritten line keeps nothing else from the old line.
                If line.IndexOf("STOP_TYPE_CH0,") >= 0 Then
                    playlistW.WriteLine("STOP_TYPE_CH0," + mode_description2value(Combobox_SelectStopMode_CH0.Text))
                ElseIf line.IndexOf("STOP_TYPE_CH1,") >= 0 Then
                    playlistW.WriteLine("STOP_TYPE_CH1," + mode_description2value(Combobox_SelectStopMode_CH1.Text))
                ElseIf line.IndexOf("PAUSE_TYPE_CH0,") >= 0 Then
                    playlistW.WriteLine("PAUSE_TYPE_CH0," + mode_description2value(Combobox_SelectPauseMode_CH0.Text))
                ElseIf line.IndexOf("PAUSE_TYPE_CH1,") >= 0 Then
                    playlistW.WriteLine("PAUSE_TYPE_CH1," + mode_description2value(Combobox_SelectPauseMode_CH1.Text))
                ElseIf line.IndexOf("MUTE_TYPE_CH0,") >= 0 Then
                    playlistW.WriteLine("MUTE_TYPE_CH0," + mode_description2value(Combobox_SelectMuteMode_CH0.Text))
                ElseIf line.IndexOf("MUTE_TYPE_CH1,") >= 0 Then
                    playlistW.WriteLine("MUTE_TYPE_CH1," + mode_description2value(Combobox_SelectMuteMode_CH1.Text))
                ElseIf line.IndexOf("REPEAT_CH0,") >= 0 Then
                    playlistW.WriteLine("REPEAT_CH0," + repeat_description2value(Combobox_SelectRepeat_CH0.Text))
                ElseIf line.IndexOf("REPEAT_CH1,") >= 0 Then
                    playlistW.WriteLine("REPEAT_CH1," + repeat_description2value(Combobox_SelectRepeat_CH1.Text))
                ElseIf line.IndexOf("SPEED,") >= 0 Then
                    playlistW.WriteLine("SPEED," + speed_description2value(Combobox_SelectSpeed_CH0.Text))
                Else
                    ' Lines without a known key are copied unchanged, in their original order.
                    playlistW.WriteLine(line)
                End If
            Next line

            File.Delete(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt")
            ' The writer is closed before File.Move, so the buffered Shift_JIS content is flushed
            ' into playlist1.txt before it is renamed to playlist.txt.
            playlistW.Close()
            File.Move(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist1.txt", SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt")
        End If
    End Sub

    Private Sub Cancel_volume_Click(sender As Object, e As EventArgs) Handles Cancel_volume.Click
        ' Closes the form without writing, so any changes in the boxes are discarded.
        Me.Close()
    End Sub

End Class
