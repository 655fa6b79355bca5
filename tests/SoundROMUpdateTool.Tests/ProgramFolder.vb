''' <summary>
''' Each test runs in a fresh temporary folder laid out like the built program's at its start
''' (tools/ and tools_init/ from tools_init/, an empty ReadOut/), which becomes the current
''' directory. The program's forms are reached through their default instances, as the program
''' reaches them, and the message boxes and file dialogs it shows are answered from the queue of
''' replies.
''' </summary>
Public MustInherit Class ProgramFolder
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "soundrom-" & Guid.NewGuid().ToString("N"))
    ''' <summary>The text of every message box shown, in order.</summary>
    Protected ReadOnly Said As New List(Of String)
    ''' <summary>A button caption for a message box ("OK" when empty), a file path (or "Cancel") for a file dialog.</summary>
    Protected ReadOnly Replies As New Queue(Of String)
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory
    Private ReadOnly Answerer As New Timer With {.Interval = 50}
    Private ReadOnly Answered As New HashSet(Of Form)

    Protected Sub New()
        Dim built = BuildFolder("ProgramFolder")
        ' The starting content, which a hand run in the build folder does not change.
        For Each name In {"tools", "tools_init"}
            FileIO.FileSystem.CopyDirectory(Path.Combine(built, "tools_init"), Path.Combine(Folder, name))
        Next
        Directory.CreateDirectory(Path.Combine(Folder, "ReadOut"))
        ' The board's stand-ins go into tools/, as the README's start command puts them.
        For Each stub In Directory.GetFiles(BuildFolder("Stubs"))
            File.Copy(stub, Path.Combine(Folder, "tools", Path.GetFileName(stub)), True)
        Next
        Environment.CurrentDirectory = Folder
        AddHandler Answerer.Tick, AddressOf Answer
        Answerer.Start()
    End Sub

    Private Shared Function BuildFolder(key As String) As String
        Return GetType(ProgramFolder).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(a) a.Key = key).Value
    End Function

    ''' <summary>Lets the forms run until the condition holds (a started script has done its work), or the seconds pass.</summary>
    Protected Shared Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return condition()
    End Function

    Protected ReadOnly Property Main As SoundROMUpdateTool
        Get
            Return SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.SoundROMUpdateTool
        End Get
    End Property

    ''' <summary>Clicks a button of the main window, or of the form given, by its name, as the user does (some are Protected).</summary>
    Protected Sub Click(name As String, Optional form As Form = Nothing)
        DirectCast(If(form, Main).Controls.Find(name, True).Single(), Button).PerformClick()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not Answered.Contains(f)).ToArray()
            Select Case dialog.GetType().Name
                Case "MessageBoxForm"
                    Answered.Add(dialog)
                    Said.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                    Dim caption = If(Replies.Count > 0, Replies.Dequeue(), "OK")
                    AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
                Case "DialogForm"
                    Answered.Add(dialog)
                    Dim reply = Replies.Dequeue()
                    AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = reply
                    AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = If(reply = "Cancel", reply, "Open")).PerformClick()
            End Select
        Next
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Writes a text file in Shift-JIS, as the program writes its files, making its folder.</summary>
    Protected Sub WriteFile(name As String, ParamArray lines As String())
        Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(Folder, name)))
        File.WriteAllLines(Path.Combine(Folder, name), lines, Text.Encoding.GetEncoding("shift_jis"))
    End Sub

    ''' <summary>
    ''' A sound ROM of the given length whose trailer (the last 32 bytes) holds phrases, sentences,
    ''' font sets, the stored size and the build time where the program reads them. The phrase
    ''' count is also read as the offset of the phrase table, and the font-set field as the offset
    ''' of the Int32 that gives the length of the existing part (here 40 bytes from the end).
    ''' </summary>
    Protected Function WriteRom(name As String, length As Integer, phrases As Integer, sentences As Integer, Optional stamp As Integer = 1700000000,
                                Optional head As Byte() = Nothing, Optional existingPart As Integer = 0) As String
        Dim data(length - 1) As Byte
        For i = 0 To length - 33
            data(i) = CByte(i Mod 251)
        Next
        If head IsNot Nothing Then head.CopyTo(data, 0)
        BitConverter.GetBytes(existingPart).CopyTo(data, length - 40)
        BitConverter.GetBytes(phrases).CopyTo(data, length - 32)
        BitConverter.GetBytes(length - 40).CopyTo(data, length - 16)
        BitConverter.GetBytes(sentences).CopyTo(data, length - 24)
        BitConverter.GetBytes(length).CopyTo(data, length - 8)
        BitConverter.GetBytes(stamp).CopyTo(data, length - 4)
        Dim rom = Path.Combine(Folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(rom))
        File.WriteAllBytes(rom, data)
        Return rom
    End Function

    Protected Shared ReadOnly Playlist As String() = {"DIPSW_LANG,0", "ROM_ADRS,0x00000000", "PLAY_LIST_CH0,1/3/12/", "PLAY_LIST_CH1,2/",
        "VOLUME_CH0,0x7D/0x76/0x6E", "VOLUME_CH1,0x7F/0x78/0x70", "SPEED,100/90/110", "PITCH,100/95/105",
        "STOP_TYPE_CH0,0", "STOP_TYPE_CH1,1", "PAUSE_TYPE_CH0,1", "PAUSE_TYPE_CH1,0", "MUTE_TYPE_CH0,0", "MUTE_TYPE_CH1,1", "REPEAT_CH0,3", "REPEAT_CH1,0xFF", "; デモ音声"}

    ''' <summary>A ROM kept under a folder whose name holds "bin", with its playlist beside it.</summary>
    Protected Function RomWithPlaylist() As String
        WriteFile("roms/robin/PlayList/song.txt", Playlist)
        Return WriteRom("roms/robin/ROMImage/song.bin", 5000, 4, 3)
    End Function

    ''' <summary>Opens the main window, then Search picks the ROM for slot 0 and Save stores it.</summary>
    Protected Sub SearchedAndSaved(rom As String)
        Main.Show()
        Replies.Enqueue(rom)
        Main.Button0_SearchPath.PerformClick()
        Main.Button0_SavePath.PerformClick()
    End Sub

    Protected Function Lines(name As String) As String()
        Return File.ReadAllLines(Path.Combine(Folder, name), Text.Encoding.GetEncoding("shift_jis"))
    End Function

    Protected Function Bytes(name As String) As Byte()
        Return File.ReadAllBytes(Path.Combine(Folder, name))
    End Function

    ''' <summary>The preset pre1 in slot 1's preset folder.</summary>
    Protected Sub WritePreset1()
        WriteRom("tools/Preset/PreDemo1/pre1.bin", 1234, 7, 6)
        WriteFile("tools/Preset/PreDemo1/pre1.txt", "DIPSW_LANG,0", "ROM_ADRS,0x00000000", "VOLUME_CH0,0x7F/0x78/0x70", "VOLUME_CH1,0x00/0x00/0x00", "SPEED,100/75/125", "PITCH,0/0/0", "; プリセット")
    End Sub

    ''' <summary>The time stamp as the main window shows it.</summary>
    Protected Shared Function Shown(stamp As Integer) As String
        Return DateTimeOffset.FromUnixTimeSeconds(stamp).ToLocalTime().ToString("yyyy/MM/dd HH:mm:ss")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        With SoundROM_Uodate_Tool_rev001.My.MyProject.Forms
            .set_playlist = Nothing
            .parameter = Nothing
            .ReadOut = Nothing
            .Additional_SoundROM_Update = Nothing
            .SoundROMUpdateTool = Nothing
        End With
        Environment.CurrentDirectory = StartFolder
        Directory.Delete(Folder, True)
    End Sub
End Class
