' Backs seven slot rows (0 to 6) on the form, whose buttons all forward to shared routines keyed
' by the row index. Each routine reads that row's controls through the Arr* control arrays and the
' per-row path arrays. Save_Playlist writes the row's control values back into its playlist text
' file. WriteROM joins every row's playlist into finalplaylist and starts a batch script, but only
' when the row's path matches the one saved in configfile. GoTo_UpdateROM applies the same saved
' check before opening the update form. Get_ROMinfo reads metadata from a fixed-size trailer at
' the end of a ROM image, and the volume helpers map between two parallel 30-entry tables.
Imports System.Text
Imports System.IO

Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' demo_number is a String that VB converts to an index wherever it is used; the click handlers
    ''' pass 0 to 6. "-----" in the path box means no ROM is selected, so nothing is written. A
    ''' preset selection rewrites &lt;PresetSoundRomName&gt;.txt in the preset folder, and any other
    ''' selection rewrites playlist.txt in the custom folder. If the source file is missing, nothing
    ''' happens.
    ''' </summary>
    Public Sub Save_Playlist(demo_number As String)

        If ArrComboBox_path(demo_number).Text <> "-----" Then
            If ArrComboBox_path(demo_number).Text = PresetSoundRomName(demo_number) Then   'selected preset soundROM
                If File.Exists(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt") Then
                    ' The new content goes to playlist1.txt first and then replaces the original.
                    ' The source is read fully into memory by ReadAllLines, so it can be deleted
                    ' before the writer is closed.
                    Dim sw = New System.IO.StreamWriter(PresetDemoFolder(demo_number) & "\playlist1.txt", False, Encoding.GetEncoding("shift_jis"))
                    Dim content() As String = File.ReadAllLines(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt", Encoding.GetEncoding("shift_jis"))
                    For Each line In content
                        ' Keys are found by substring anywhere in a line, and the first branch
                        ' that matches wins. The preset branch has no PLAY_LIST tests, so those
                        ' lines are copied unchanged. The DIPSW and ADRS lines are replaced by the
                        ' row's stored strings as they stand; no key is prefixed here.
                        If line.IndexOf("DIPSW_LANG,") >= 0 Then
                            sw.WriteLine(playlist_DIPSW(demo_number))
                        ElseIf line.IndexOf("ROM_ADRS,") >= 0 Then
                            sw.WriteLine(playlist_ADRS(demo_number))
                        ElseIf line.IndexOf("VOLUME_CH0") >= 0 Then
                            ' The dB text from the combo box goes through Set_VOLUME_db2value.
                            ' Text not found in the table is written as that function's default
                            ' value.
                            sw.WriteLine("VOLUME_CH0," & Set_VOLUME_db2value(ArrComboBox_Vol_CH0(demo_number).Text))
                        ElseIf line.IndexOf("VOLUME_CH1") >= 0 Then
                            sw.WriteLine("VOLUME_CH1," & Set_VOLUME_db2value(ArrComboBox_Vol_CH1(demo_number).Text))
                        ElseIf line.IndexOf("SPEED") >= 0 Then
                            sw.WriteLine("SPEED," & Set_SPEED_percent2value(ArrComboBox_Speed(demo_number).Text))
                        ElseIf line.IndexOf("PITCH") >= 0 Then
                            sw.WriteLine("PITCH," & Set_PITCH_percent2value(ArrComboBox_Pitch(demo_number).Text))
                        Else
                            sw.WriteLine(line)
                        End If
                    Next

                    ' File.Move throws if the destination already exists, so the original is
                    ' removed first. The writer is closed before the move so the temporary file is
                    ' flushed and released.
                    File.Delete(PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt")
                    sw.Close()

                    File.Move(PresetDemoFolder(demo_number) & "\playlist1.txt", PresetDemoFolder(demo_number) & "\" & PresetSoundRomName(demo_number) & ".txt")
                End If
            Else
                ' The custom branch also replaces both PLAY_LIST lines with the raw text of the
                ' row's playlist text boxes.
                If File.Exists(CustomFolderPath(demo_number) & "\playlist.txt") Then
                    Dim sw = New System.IO.StreamWriter(CustomFolderPath(demo_number) & "\playlist1.txt", False, Encoding.GetEncoding("shift_jis"))
                    Dim content() As String = File.ReadAllLines(CustomFolderPath(demo_number) & "\playlist.txt", Encoding.GetEncoding("shift_jis"))
                    For Each line In content
                        If line.IndexOf("DIPSW_LANG,") >= 0 Then
                            sw.WriteLine(playlist_DIPSW(demo_number))
                        ElseIf line.IndexOf("ROM_ADRS,") >= 0 Then
                            sw.WriteLine(playlist_ADRS(demo_number))
                        ElseIf line.IndexOf("PLAY_LIST_CH0") >= 0 Then
                            sw.WriteLine("PLAY_LIST_CH0," & ArrTextBox_playlist_CH0(demo_number).Text)
                        ElseIf line.IndexOf("PLAY_LIST_CH1") >= 0 Then
                            sw.WriteLine("PLAY_LIST_CH1," & ArrTextBox_playlist_CH1(demo_number).Text)
                        ElseIf line.IndexOf("VOLUME_CH0") >= 0 Then
                            sw.WriteLine("VOLUME_CH0," & Set_VOLUME_db2value(ArrComboBox_Vol_CH0(demo_number).Text))
                        ElseIf line.IndexOf("VOLUME_CH1") >= 0 Then
                            sw.WriteLine("VOLUME_CH1," & Set_VOLUME_db2value(ArrComboBox_Vol_CH1(demo_number).Text))
                        ElseIf line.IndexOf("SPEED") >= 0 Then
                            sw.WriteLine("SPEED," & Set_SPEED_percent2value(ArrComboBox_Speed(demo_number).Text))
                        ElseIf line.IndexOf("PITCH") >= 0 Then
                            sw.WriteLine("PITCH," & Set_PITCH_percent2value(ArrComboBox_Pitch(demo_number).Text))
                        Else
                            sw.WriteLine(line)
                        End If
                    Next
                    File.Delete(CustomFolderPath(demo_number) & "\playlist.txt")
                    sw.Close()
                    File.Move(CustomFolderPath(demo_number) & "\playlist1.txt", CustomFolderPath(demo_number) & "\playlist.txt")

                    ' SoundROM_Info.txt is rebuilt from the four text boxes alone, with no merging
                    ' of old content. It uses the same temp-write, delete and move order as the
                    ' playlist.
                    Dim sw2 = New System.IO.StreamWriter(CustomFolderPath(demo_number) & "\SoundROM_Info1.txt", False, Encoding.GetEncoding("shift_jis"))
                    sw2.WriteLine("TimeStamp," & ArrTextBox_TimeStamp(demo_number).Text)
                    sw2.WriteLine("SoundROMSize," & ArrTextBox_SoundROMSize(demo_number).Text)
                    sw2.WriteLine("Sentences," & ArrTextBox_Sentences(demo_number).Text)
                    sw2.WriteLine("Phrases," & ArrTextBox_Phrases(demo_number).Text)
                    File.Delete(CustomFolderPath(demo_number) & "\SoundROM_Info.txt")
                    sw2.Close()
                    File.Move(CustomFolderPath(demo_number) & "\SoundROM_Info1.txt", CustomFolderPath(demo_number) & "\SoundROM_Info.txt")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns, in order: formatted time stamp, file length in bytes, sentences, phrases, stored
    ''' ROM size, font sets. This order differs from the byte order of the trailer, so callers must
    ''' unpack by position.
    ''' </summary>
    Public Function Get_ROMinfo(SoundROMPath As String) As Tuple(Of String, Long, Integer, Integer, Integer, Integer)
        ' Loads the whole image into memory. Every field is a 4-byte integer taken at a fixed
        ' offset from the end, in the platform's byte order: -4 time stamp, -8 ROM size, -16 font
        ' sets, -24 sentences, -32 phrases. For a 1000-byte file, the time stamp comes from bytes
        ' 996 to 999 and the phrases from bytes 968 to 971. A file shorter than 32 bytes,
        ' including an empty one, throws in BitConverter.
        Dim fs As New FileStream(SoundROMPath, FileMode.Open, FileAccess.Read)

        Dim data() As Byte
        ReDim data(fs.Length - 1)

        Dim len As Long = fs.Length
        fs.Read(data, 0, data.Length)

        ' The stored value counts seconds since the Unix epoch and is shown in the machine's local
        ' time zone.
        Dim dt = DateTimeOffset.FromUnixTimeSeconds(BitConverter.ToInt32(data, data.Length - 4)).ToLocalTime()
        Dim TimeStamp_cast = dt.ToString("yyyy/MM/dd HH:mm:ss")     '10進数で出力

        Dim SoundROMSize As Integer = BitConverter.ToInt32(data, data.Length - 8)

        Dim Sentences As Integer = BitConverter.ToInt32(data, data.Length - 24)
        Dim Phrases As Integer = BitConverter.ToInt32(data, data.Length - 32)
        Dim Fontsets As Integer = BitConverter.ToInt32(data, data.Length - 16)

        fs.Close()

        Return Tuple.Create(TimeStamp_cast, len, Sentences, Phrases, SoundROMSize, Fontsets)
    End Function

    ''' <summary>
    ''' Scans all 30 entries of volume_value and returns the volume_db entry at the same index. The
    ''' loop does not stop at the first hit, so if a value appears twice, the last match wins. Input
    ''' that matches nothing returns "- 0.5db".
    ''' </summary>
    Public Function Set_VOLUME_value2db(volume_value_in As String) As String
        Dim volume_db_out As String = "- 0.5db"
        For i = 0 To 29

            If (volume_value_in = volume_value(i)) Then
                volume_db_out = volume_db(i)
            End If

        Next
        Return volume_db_out
    End Function
    ''' <summary>
    ''' This is the reverse lookup over the same two tables, with the same last-match-wins rule.
    ''' Unknown dB text returns "0x7E/0x78/0x70".
    ''' </summary>
    Public Function Set_VOLUME_db2value(volume_db_in As String) As String
        Dim volume_value_out As String = "0x7E/0x78/0x70"
        For i = 0 To 29

            If (volume_db_in = volume_db(i)) Then
                volume_value_out = volume_value(i)
            End If

        Next
        Return volume_value_out
    End Function
    ''' <summary>
    ''' Speed and pitch are stored in the same form the combo boxes show, so all four of these
    ''' conversions return their input unchanged.
    ''' </summary>
    Public Function Set_SPEED_value2percent(speed_value_in As String) As String
        Return speed_value_in
    End Function
    Public Function Set_SPEED_percent2value(speed_percent_in As String) As String
        Return speed_percent_in
    End Function
    Public Function Set_PITCH_value2percent(pitch_value_in As String) As String
        Return pitch_value_in
    End Function
    Public Function Set_PITCH_percent2value(pitch_percent_in As String) As String
        Return pitch_percent_in
    End Function

    ''' <summary>
    ''' Each Write button passes its row's Project_Address and row index; the seven handlers differ
    ''' only in those values.
    ''' </summary>
    Private Sub WriteROM0_Click(sender As Object, e As EventArgs) Handles Button0_WriteROM.Click
        WriteROM(Project_Address(0), 0)
    End Sub
    Private Sub WriteROM1_Click(sender As Object, e As EventArgs) Handles Button1_WriteROM.Click
        WriteROM(Project_Address(1), 1)
    End Sub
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
    ''' Waddress is passed through to the batch script as its second argument. The row's current
    ''' path text is compared with the path last saved in configfile, and writing goes ahead only if
    ''' they are equal.
    ''' </summary>
    Public Sub WriteROM(Waddress As String, demo_number As String)

        Dim set_last_soundROM As String = ""
        Dim getSelected_soundROM As String = ""
        set_last_soundROM = ArrComboBox_path(demo_number).Text

        ' The saved ROM is taken from the last config line containing "Demo" plus the unit number,
        ' after the unit's Project_Description. A matching line shorter than that throws.
        Dim content() As String = File.ReadAllLines(configfile, Encoding.GetEncoding("shift_jis"))
        For Each line In content
            If line.IndexOf("Demo" & demo_number) >= 0 Then
                getSelected_soundROM = line.Substring(Project_Description(demo_number).Length)
            End If
        Next
        ' finalplaylist is rebuilt from scratch on every call, from all seven rows no matter which
        ' button was pressed. Rows are appended in order 0 to 6. Rows whose path is empty or
        ' "-----", or whose playlist file is missing, add nothing.
        File.Delete(finalplaylist)
        For i = 0 To 6

            If ArrComboBox_path(i).Text <> "" Then
                If ArrComboBox_path(i).Text <> "-----" Then
                    If PresetSoundRomName(i) = ArrComboBox_path(i).Text Then
                        If File.Exists(PresetDemoFolder(i) & "\" & PresetSoundRomName(i) & ".txt") Then
                            ' The writer opens in append mode, so each row's lines follow the
                            ' previous row's lines. It is closed after each row so the next row
                            ' can open the same file again.
                            Dim sw = New System.IO.StreamWriter(finalplaylist, True, Encoding.GetEncoding("shift_jis"))
                            For Each line In File.ReadAllLines(PresetDemoFolder(i) & "\" & PresetSoundRomName(i) & ".txt", Encoding.GetEncoding("shift_jis"))
                                sw.WriteLine(line)
                            Next
                            sw.Close()
                        End If
                    Else
                        If File.Exists(CustomFolderPath(i) & "\playlist.txt") Then
                            Dim sw = New System.IO.StreamWriter(finalplaylist, True, Encoding.GetEncoding("shift_jis"))
                            For Each line In File.ReadAllLines(CustomFolderPath(i) & "\playlist.txt", Encoding.GetEncoding("shift_jis"))
                                sw.WriteLine(line)
                            Next
                            sw.Close()
                        End If
                    End If
                End If
            End If

        Next

        ' The combined playlist has already been written at this point, even when the check fails
        ' and the write is cancelled.
        If set_last_soundROM = getSelected_soundROM Then
            Dim strArgumentOp As String
            If PresetSoundRomName(demo_number) = ArrComboBox_path(demo_number).Text Then
                ' A preset selection passes PresetSoundRomPath rather than the name shown in the
                ' box; a custom selection passes the box text, which is the path. Both arguments
                ' are wrapped in double quotes so that paths containing spaces arrive as single
                ' arguments.
                strArgumentOp = String.Format(" ""{0}"" ""{1}"" ", PresetSoundRomPath(demo_number), Waddress)
            Else
                strArgumentOp = String.Format(" ""{0}"" ""{1}"" ", ArrComboBox_path(demo_number).Text, Waddress)
            End If
            ' The script path is relative to the working directory. Process.Start returns without
            ' waiting for the script to finish.
            Process.Start(".\tools\Write_playlist_ROM.bat", strArgumentOp)
        Else
            MessageBox.Show("Please save before writing, canceled to write", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub


    ''' <summary>
    ''' Each Set Playlist button forwards its row index to GoTo_Set_Playlist.
    ''' </summary>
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
    ''' Only custom selections can be edited; empty, "-----" and preset selections each show a
    ''' warning instead. set_Demo_playlist is assigned before the form is shown. Load_Demo_Playlist
    ''' runs after Show.
    ''' </summary>
    Public Sub GoTo_Set_Playlist(demo_number As String)
        If ArrComboBox_path(demo_number).Text = "" Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf ArrComboBox_path(demo_number).Text = "-----" Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf PresetSoundRomName(demo_number) = ArrComboBox_path(demo_number).Text Then
            MessageBox.Show("Preset playlist cannot be modified.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            set_Demo_playlist = ProjectName(demo_number)
            set_playlist.Playlist_Demo.Text = set_Demo_playlist
            set_playlist.Show()
            set_playlist.Load_Demo_Playlist()
        End If
    End Sub

    ''' <summary>
    ''' Each Setting button forwards its row index to GoTo_Setting.
    ''' </summary>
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
    ''' The parameter form opens only when the custom folder holds playlist.txt. The row index is
    ''' handed to the form before Show.
    ''' </summary>
    Public Sub GoTo_Setting(demo_number As String)
        If File.Exists(CustomFolderPath(demo_number) & "\playlist.txt") Then
            parameter.Setting_Demo.Text = ProjectName(demo_number)
            parameter.demo_number_para = demo_number

            parameter.Show()
        Else
            MessageBox.Show(ProjectName(demo_number) & " is not set custom SoundROM.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Each Update button forwards its row index to GoTo_UpdateROM.
    ''' </summary>
    Private Sub UpdateAddROM0_Click(sender As Object, e As EventArgs) Handles Button0_UpdateAddROM.Click
        GoTo_UpdateROM(0)
    End Sub
    Private Sub UpdateAddROM1_Click(sender As Object, e As EventArgs) Handles Button1_UpdateAddROM.Click
        GoTo_UpdateROM(1)
    End Sub
    Private Sub UpdateAddROM2_Click(sender As Object, e As EventArgs) Handles Button2_UpdateAddROM.Click
        GoTo_UpdateROM(2)
    End Sub
    Private Sub UpdateAddROM3_Click(sender As Object, e As EventArgs) Handles Button3_UpdateAddROM.Click
        GoTo_UpdateROM(3)
    End Sub
    Private Sub UpdateAddROM4_Click(sender As Object, e As EventArgs) Handles Button4_UpdateAddROM.Click
        GoTo_UpdateROM(4)
    End Sub
    Private Sub UpdateAddROM5_Click(sender As Object, e As EventArgs) Handles Button5_UpdateAddROM.Click
        GoTo_UpdateROM(5)
    End Sub
    Private Sub UpdateAddROM6_Click(sender As Object, e As EventArgs) Handles Button6_UpdateAddROM.Click
        GoTo_UpdateROM(6)
    End Sub


    ''' <summary>
    ''' The path box holds a full file path here. The playlist path is built by replacing every
    ''' case-sensitive "ROMImage" with "PlayList" and setting the extension to .txt, so
    ''' "X\ROMImage\a.bin" is checked as "X\PlayList\a.txt".
    ''' </summary>
    Public Sub GoTo_UpdateROM(demo_number As String)

        Dim WaddRom As String = ArrComboBox_path(demo_number).Text
        If File.Exists(WaddRom) = False Then
            MessageBox.Show("No " & ProjectName(demo_number) & " SoundROM.Error Code:E5001", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf File.Exists(Path.ChangeExtension(WaddRom.Replace("ROMImage", "PlayList"), "txt")) = False Then
            MessageBox.Show("No " & ProjectName(demo_number) & " Playlist.Error Code:E5002", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' These form fields are set before the saved check, so they change even when the update is
        ' then cancelled.
        Additional_SoundROM_Update.SoundROM_Demo.Text = ProjectNameUpdate(demo_number)
        Additional_SoundROM_Update.demo_number_add = demo_number

        Dim set_last_soundROM As String = ""
        Dim getSelected_soundROM As String = ""
        set_last_soundROM = ArrComboBox_path(demo_number).Text

        ' This repeats WriteROM's saved-path lookup: the last config line containing "Demo" plus
        ' the row number supplies the saved path.
        Dim content() As String = File.ReadAllLines(configfile, Encoding.GetEncoding("shift_jis"))
        For Each line In content
            If line.IndexOf("Demo" & demo_number) >= 0 Then
                getSelected_soundROM = line.Substring(Project_Description(demo_number).Length)
            End If
        Next

        If set_last_soundROM = getSelected_soundROM Then
            ' The update form receives the confirmed saved path before it is shown.
            Additional_SoundROM_Update.ExistSoundROM_Path = set_last_soundROM
            Additional_SoundROM_Update.Show()
        Else
            MessageBox.Show("Please save before writing, canceled to write", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If


    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub Cancel_path_Click(sender As Object, e As EventArgs) Handles Cancel_path.Click
        Me.Close()
    End Sub

    Private Sub BacktoDefault_Click(sender As Object, e As EventArgs) Handles BacktoDefault.Click

        Dim result As DialogResult =
        MessageBox.Show("Back to default seeting, OK to delete existing setting?", "Check",
                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        ' Only Yes changes anything: the ReadOut folder is emptied and the tools folder restored.
        If (result = DialogResult.Yes) Then
            ' Only files directly inside ReadOut are deleted; any subfolders stay. The path is
            ' relative to the working directory.
            Dim strFiles = System.IO.Directory.GetFiles(".\ReadOut\")
            For Each filename As String In strFiles
                File.Delete(filename)
            Next

            ' The tools folder is deleted recursively, which throws if it does not exist, and is
            ' then copied again from tools_init, overwriting files.
            System.IO.Directory.Delete(".\tools", True)
            My.Computer.FileSystem.CopyDirectory(".\tools_init", ".\tools", True)
            MessageBox.Show(Me, "Please close this tool, and start up again.")

        ElseIf (result = DialogResult.No) Then


        ElseIf (result = DialogResult.Cancel) Then


        End If
    End Sub

    ''' <summary>
    ''' Each ReadOut button passes its index with its own size and path controls by name rather than
    ''' through the control arrays.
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
        Set_ReadOut(3, TextBox3_SoundROMSize.Text, ComboBox3_path.Text)
    End Sub
    Private Sub ReadOut4_Click(sender As Object, e As EventArgs) Handles ReadOut4.Click
        Set_ReadOut(4, TextBox4_SoundROMSize.Text, ComboBox4_path.Text)
    End Sub
    Private Sub ReadOut5_Click(sender As Object, e As EventArgs) Handles ReadOut5.Click
        Set_ReadOut(5, TextBox5_SoundROMSize.Text, ComboBox5_path.Text)
    End Sub
    Private Sub ReadOut6_Click(sender As Object, e As EventArgs) Handles ReadOut6.Click
        Set_ReadOut(6, TextBox6_SoundROMSize.Text, ComboBox6_path.Text)
    End Sub

End Class
