<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a fresh copy of the program's runtime folder as the working folder, and the
''' program's windows are closed after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "soundrom-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly StartFolder As String = Directory.GetCurrentDirectory()

    Protected Sub New()
        Dim runtime As String = GetType(ProgramTest).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyMetadataAttribute), False).Cast(Of Reflection.AssemblyMetadataAttribute)().First(Function(a) a.Key = "RuntimeFolder").Value
        For Each name In {"tools", "tools_init", "ReadOut"}
            Dim source = Path.Combine(runtime, name)
            Directory.CreateDirectory(Path.Combine(Folder, name))
            For Each d In Directory.GetDirectories(source, "*", SearchOption.AllDirectories)
                Directory.CreateDirectory(Path.Combine(Folder, name, d.Substring(source.Length + 1)))
            Next
            For Each f In Directory.GetFiles(source, "*", SearchOption.AllDirectories)
                File.Copy(f, Path.Combine(Folder, name, f.Substring(source.Length + 1)))
            Next
        Next
        Directory.SetCurrentDirectory(Folder)
        ' Mono's file dialog opens on the last folder it saw, a deleted test folder, and then on
        ' the desktop folder, with a message where that is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
    End Sub

    ''' <summary>
    ''' The main window, the default instance that My.Application makes the main form.
    ''' </summary>
    Protected ReadOnly Property Main As SoundROMUpdateTool
        Get
            Return Global.SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.SoundROMUpdateTool
        End Get
    End Property

    ''' <summary>
    ''' The program's windows, My.Forms, as the program reaches them.
    ''' </summary>
    Friend ReadOnly Property Windows As Global.SoundROM_Uodate_Tool_rev001.My.MyProject.MyForms
        Get
            Return Global.SoundROM_Uodate_Tool_rev001.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' A playlist file as the ROM tool writes it beside an image, and as the program keeps it,
    ''' with a line in Japanese.
    ''' </summary>
    Protected Shared ReadOnly PlaylistLines As String() = {
        "DIPSW_LANG,9", "ROM_ADRS,0x00900000", "PLAY_LIST_CH0,1,2,3", "PLAY_LIST_CH1,4,5",
        "VOLUME_CH0,0x7F", "VOLUME_CH1,0x67", "STOP_TYPE_CH0,0", "STOP_TYPE_CH1,1",
        "PAUSE_TYPE_CH0,0", "PAUSE_TYPE_CH1,1", "MUTE_TYPE_CH0,1", "MUTE_TYPE_CH1,0",
        "REPEAT_CH0,0xFE", "REPEAT_CH1,3", "SPEED,90", "COMMENT,デモ音声"}

    ''' <summary>
    ''' The encoding of the files that the program writes under tools\.
    ''' </summary>
    Protected Shared ReadOnly ShiftJis As Text.Encoding = Text.Encoding.GetEncoding("shift_jis")

    ''' <summary>
    ''' A file or folder under Folder, named with the program's backslashes.
    ''' </summary>
    Protected Function InFolder(name As String) As String
        Return Path.Combine(Folder, name.Replace("\"c, Path.DirectorySeparatorChar))
    End Function

    ''' <summary>
    ''' Writes a ROM image of length bytes under Folder whose trailer holds, from its end: the Unix
    ''' time, a size field, 7 sound objects, the sentences and the phrases. Returns its full path.
    ''' </summary>
    Protected Function MakeImage(name As String, length As Integer, time As Integer, sentences As Integer, phrases As Integer) As String
        Dim bytes(length - 1) As Byte
        For i = 0 To length - 1
            bytes(i) = CByte(i Mod 251)
        Next
        BitConverter.GetBytes(phrases).CopyTo(bytes, length - 32)
        BitConverter.GetBytes(sentences).CopyTo(bytes, length - 24)
        BitConverter.GetBytes(7).CopyTo(bytes, length - 16)
        BitConverter.GetBytes(length - 64).CopyTo(bytes, length - 8)
        BitConverter.GetBytes(time).CopyTo(bytes, length - 4)
        Dim image = InFolder(name)
        Directory.CreateDirectory(Path.GetDirectoryName(image))
        File.WriteAllBytes(image, bytes)
        Return image
    End Function

    ''' <summary>
    ''' An image in ROMImage with its PlayList file beside, as the ROM tool leaves them in its
    ''' output folder bin.
    ''' </summary>
    Protected Function ImageWithPlaylist(n As Integer) As String
        Directory.CreateDirectory(InFolder("bin\PlayList"))
        File.WriteAllLines(InFolder("bin\PlayList\demo" & n & ".txt"), PlaylistLines)
        Return MakeImage("bin\ROMImage\demo" & n & ".bin", 4096, 1700000000, 12, 34)
    End Function

    ''' <summary>
    ''' A custom slot as Search and Save leave it: the image and its PlayList file, the slot's
    ''' playlist.txt, and the path saved in config.ini. Returns the image's path.
    ''' </summary>
    Protected Function CustomSlot(n As Integer) As String
        Dim image = ImageWithPlaylist(n)
        File.WriteAllLines(InFolder("tools\Custom\Demo" & n & "\playlist.txt"), PlaylistLines, ShiftJis)
        SaveInConfig(n, image)
        Return image
    End Function

    ''' <summary>
    ''' A preset slot: name.bin and name.txt in the slot's preset folder.
    ''' </summary>
    Protected Function PresetSlot(n As Integer, name As String) As String
        Directory.CreateDirectory(InFolder("tools\Preset\PreDemo" & n))
        File.WriteAllLines(InFolder("tools\Preset\PreDemo" & n & "\" & name & ".txt"), PlaylistLines.Select(Function(l) l.Replace("0x67", "0x13")), ShiftJis)
        Return MakeImage("tools\Preset\PreDemo" & n & "\" & name & ".bin", 2048, 1600000000, 5, 6)
    End Function

    ''' <summary>
    ''' Sets the slot's line in config.ini as the program writes it.
    ''' </summary>
    Protected Sub SaveInConfig(n As Integer, romPath As String)
        Dim config = InFolder("tools\config.ini")
        File.WriteAllLines(config, File.ReadAllLines(config).Select(Function(l) If(l.StartsWith("Demo" & n), l & romPath, l)))
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal dialog that it opens as a user would: types the
    ''' next of typed into the dialog's edit box, if any, and clicks the next of buttons, so that
    ''' no test waits on a dialog; a dialog past those buttons is closed. Returns the texts each
    ''' dialog showed.
    ''' </summary>
    Protected Function Answering(action As Action, buttons As String(), Optional typed As String() = Nothing) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing OrElse answered.Contains(dialog) Then Return
                answered.Add(dialog)
                said.Add(Texts(dialog))
                If said.Count > buttons.Length Then
                    dialog.Close()
                    Return
                End If
                Dim controls = All(dialog)
                If typed IsNot Nothing AndAlso typed(said.Count - 1) IsNot Nothing Then
                    controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = typed(said.Count - 1)
                End If
                controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttons(said.Count - 1)).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return said
    End Function

    ''' <summary>
    ''' Waits up to 20 seconds for what a started script does.
    ''' </summary>
    Protected Sub WaitFor(done As Func(Of Boolean))
        Dim give_up = DateTime.Now.AddSeconds(20)
        While Not done() AndAlso DateTime.Now < give_up
            Threading.Thread.Sleep(100)
        End While
    End Sub

    Private Function All(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(All(child)))
    End Function

    ''' <summary>
    ''' The caption and every text that a dialog holds, its message among them.
    ''' </summary>
    Private Function Texts(dialog As Form) As String
        Dim fields = dialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return dialog.Text & vbLf & String.Join(vbLf, fields.Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(dialog)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Windows.GetType().GetProperties()
            window.SetValue(Windows, Nothing)
        Next
        Directory.SetCurrentDirectory(StartFolder)
        Directory.Delete(Folder, True)
    End Sub
End Class
