' Handles the SoundROM path for demo slots 0 to 6 of the form. Browse_Soundrom lets the user pick
' a .bin image and shows its info from Get_ROMinfo. It then copies the matching playlist text into
' the slot's custom folder as playlist.txt. Set_playlist_to_Preset runs when a path combo's
' selection changes and refills the slot's playlist, volume, speed and pitch controls, from the
' preset folder or from that playlist.txt. The Save buttons write the combo path into the config
' file and then call Save_Playlist, while the per-slot arrays and the shared TimeStampInfo,
' SoundROMSizeInfo, NumOfSentenceInfo and NumOfPhraseInfo fields carry values between these steps.
Imports System.IO
Imports System.Text
Partial Public Class SoundROMUpdateTool
    Inherits Form

    '------------------------------------------------------------------------------------
    ' DEFFINE
    '------------------------------------------------------------------------------------

    '------------------------------------------------------------------------------------
    ' Open SoundROM Bin file dialog
    '------------------------------------------------------------------------------------
    Public Sub Browse_Soundrom(demo_number As String)

        ' The dialog is disposed at the end of the method whether the user accepts or cancels.
        Dim bf As New OpenFileDialog

        ' The flag ends as 1 only when a file was accepted; on Cancel it stays 0 and ROM_Path, the
        ' combo and every text box keep their previous values.
        set_path_browse = 0

        bf.InitialDirectory = System.Environment.CurrentDirectory
        'Bin、All Files
        bf.Filter = "Bin File(*.bin;)|*.bin|All Files(*.*)|*.*"

        If bf.ShowDialog() = Windows.Forms.DialogResult.OK Then
            set_path_browse = 1
            ROM_Path(demo_number) = bf.FileName

            ArrComboBox_path(demo_number).Text = ROM_Path(demo_number)

            ' The playlist is expected beside the image with "ROMImage" swapped for "PlayList" and
            ' a .txt extension, e.g. "out\ROMImage_A.bin" gives "out\PlayList_A.txt".
            Dim playlist_path As String = Path.ChangeExtension(ROM_Path(demo_number).Replace("ROMImage", "PlayList"), "txt")

            'SoundROM file info.
            SoundROMInfo = Get_ROMinfo(ROM_Path(demo_number))
            ' Get_ROMinfo returns a four-item tuple, read here in order as timestamp, size,
            ' sentence count and phrase count.
            TimeStampInfo = SoundROMInfo.Item1
            SoundROMSizeInfo = SoundROMInfo.Item2
            NumOfSentenceInfo = SoundROMInfo.Item3
            NumOfPhraseInfo = SoundROMInfo.Item4

            ArrTextBox_TimeStamp(demo_number).Text = TimeStampInfo
            ' Val takes the leading number and "#,###" adds group separators, e.g. "1048576" shows
            ' as "1,048,576".
            ArrTextBox_SoundROMSize(demo_number).Text = Format(Val(SoundROMSizeInfo), "#,###")
            ArrTextBox_Sentences(demo_number).Text = NumOfSentenceInfo
            ArrTextBox_Phrases(demo_number).Text = NumOfPhraseInfo

            If File.Exists(playlist_path) Then

                ' The copy is built in playlist1.txt, overwritten each time, and uses shift_jis
                ' like the source read below so the text round-trips unchanged.
                Dim sw1 As New StreamWriter(CustomFolderPath(demo_number) & "\playlist1.txt", False, Encoding.GetEncoding("shift_jis"))

                Dim stArray As String() = File.ReadAllLines(playlist_path, Encoding.GetEncoding("shift_jis"))

                For Each stArrayin As String In stArray
                    ' Keys are found with IndexOf anywhere in the line and the first matching
                    ' branch wins. Substring(14) skips the 13-character key plus one separator,
                    ' e.g. "PLAY_LIST_CH0,abc" gives "abc".
                    If (stArrayin.IndexOf("PLAY_LIST_CH0") >= 0) Then
                        ArrTextBox_playlist_CH0(demo_number).Text = stArrayin.Substring(14)
                        ' The line is rewritten with a comma after the key, whatever separator the
                        ' source used.
                        sw1.WriteLine("PLAY_LIST_CH0," + ArrTextBox_playlist_CH0(demo_number).Text)

                    ElseIf (stArrayin.IndexOf("PLAY_LIST_CH1") >= 0) Then
                        ArrTextBox_playlist_CH1(demo_number).Text = stArrayin.Substring(14)
                        sw1.WriteLine("PLAY_LIST_CH1," + ArrTextBox_playlist_CH1(demo_number).Text)

                    ElseIf (stArrayin.IndexOf("VOLUME_CH0") >= 0) Then
                        ' Substring(11) skips "VOLUME_CH0" plus its separator. The combo shows the
                        ' dB form from Set_VOLUME_value2db, but the copied file keeps the raw
                        ' value.
                        ArrComboBox_Vol_CH0(demo_number).Text = Set_VOLUME_value2db(stArrayin.Substring(11))
                        sw1.WriteLine("VOLUME_CH0," + stArrayin.Substring(11))

                    ElseIf (stArrayin.IndexOf("VOLUME_CH1") >= 0) Then
                        ArrComboBox_Vol_CH1(demo_number).Text = Set_VOLUME_value2db(stArrayin.Substring(11))
                        sw1.WriteLine("VOLUME_CH1," + stArrayin.Substring(11))

                    ElseIf (stArrayin.IndexOf("SPEED") >= 0) Then
                        ' Substring(6) skips the five-letter key plus its separator; the combo
                        ' gets the percent form and the file keeps the raw value.
                        ArrComboBox_Speed(demo_number).Text = Set_SPEED_value2percent(stArrayin.Substring(6))
                        sw1.WriteLine("SPEED," + stArrayin.Substring(6))

                    ElseIf (stArrayin.IndexOf("PITCH") >= 0) Then
                        ArrComboBox_Pitch(demo_number).Text = Set_PITCH_value2percent(stArrayin.Substring(6))
                        sw1.WriteLine("PITCH," + stArrayin.Substring(6))
                    Else
                        ' Lines with none of the six keys are copied verbatim.
                        sw1.WriteLine(stArrayin)
                    End If
                Next

                ' The old playlist.txt is removed so the Move below can take its name; File.Delete
                ' does not throw when the file is missing, so a first import also works.
                File.Delete(CustomFolderPath(demo_number) + "\playlist.txt")
                ' Closing flushes and releases playlist1.txt, which must happen before it can be
                ' moved.
                sw1.Close()

                File.Move(CustomFolderPath(demo_number) & "\playlist1.txt", CustomFolderPath(demo_number) & "\playlist.txt")

            Else
                ' When no playlist exists, the path and ROM info are already shown, but the
                ' playlist, volume, speed and pitch controls keep their earlier values.
                MessageBox.Show("No playlist on ESPER2 output!! " & vbCrLf &
                                "  Please create ROM and specify again." & vbCrLf &
                                "  Please check Product Select on ESPER2", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        End If
        bf.Dispose()

    End Sub
    '------------------------------------------------------------------------------------
    ' ComboBox path 0 ~ 6 Changed
    '------------------------------------------------------------------------------------
    Private Sub ComboBox_path_demo0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox0_path.SelectedIndexChanged
        ' Each handler only forwards its slot number, so every slot shares one refresh path.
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
    '------------------------------------------------------------------------------------
    ' Set playlist informartion to Preset for demo0 to 6
    '------------------------------------------------------------------------------------
    Public Sub Set_playlist_to_Preset(demo_number As String)

        Dim playlist_path As String
        ' Defaults are reset first so nothing from the previous selection survives into a branch
        ' that does not set it.
        playlist_CH0(demo_number) = "-----"
        playlist_CH1(demo_number) = "-----"
        volume_CH0(demo_number) = "-----"
        volume_CH1(demo_number) = "-----"
        speed_CH0(demo_number) = "-----"
        pitch_CH0(demo_number) = "-----"
        TimeStampInfo = ""
        SoundROMSizeInfo = ""
        NumOfSentenceInfo = ""
        NumOfPhraseInfo = ""

        ' An empty or "-----" path leaves the slot with placeholders and blank ROM info.
        If ArrComboBox_path(demo_number).Text = "-----" Or ArrComboBox_path(demo_number).Text = "" Then
            playlist_CH0(demo_number) = "-----"
            playlist_CH1(demo_number) = "-----"
            volume_CH0(demo_number) = "-----"
            volume_CH1(demo_number) = "-----"
            speed_CH0(demo_number) = "-----"
            pitch_CH0(demo_number) = "-----"
            TimeStampInfo = ""
            SoundROMSizeInfo = ""
            NumOfSentenceInfo = ""
            NumOfPhraseInfo = ""

        ElseIf ArrComboBox_path(demo_number).Text = PresetSoundRomName(demo_number) Then

            ' A preset slot shows the preset name in both playlist boxes instead of a play list.
            playlist_CH0(demo_number) = PresetSoundRomName(demo_number)
            playlist_CH1(demo_number) = PresetSoundRomName(demo_number)

            ' The preset's settings file is named after the combo text in PresetDemoFolder; only
            ' volume, speed and pitch are read from it, and playlist keys in it are ignored.
            Dim stArray As String() = File.ReadAllLines(PresetDemoFolder(demo_number) & "\" & ArrComboBox_path(demo_number).Text & ".txt")

            For Each stArrayin As String In stArray
                If (stArrayin.IndexOf("VOLUME_CH0") >= 0) Then
                    volume_CH0(demo_number) = Set_VOLUME_value2db(stArrayin.Substring(11))
                ElseIf (stArrayin.IndexOf("VOLUME_CH1") >= 0) Then
                    volume_CH1(demo_number) = Set_VOLUME_value2db(stArrayin.Substring(11))
                ElseIf (stArrayin.IndexOf("SPEED") >= 0) Then
                    speed_CH0(demo_number) = Set_SPEED_value2percent(stArrayin.Substring(6))
                ElseIf (stArrayin.IndexOf("PITCH") >= 0) Then
                    pitch_CH0(demo_number) = Set_PITCH_value2percent(stArrayin.Substring(6))
                End If
            Next

            'SoundROM file info.
            SoundROMInfo = Get_ROMinfo(PresetDemoFolder(demo_number) & "\" & ArrComboBox_path(demo_number).Text & ".bin")
            TimeStampInfo = SoundROMInfo.Item1
            SoundROMSizeInfo = SoundROMInfo.Item2
            NumOfSentenceInfo = SoundROMInfo.Item3
            NumOfPhraseInfo = SoundROMInfo.Item4

        Else
            ' Any other path is a custom ROM whose playlist was copied into the slot's folder by
            ' Browse_Soundrom.
            playlist_path = CustomFolderPath(demo_number) + "\playlist.txt"
            If File.Exists(playlist_path) Then

                Dim stArray As String() = File.ReadAllLines(playlist_path)

                For Each stArrayin As String In stArray
                    If (stArrayin.IndexOf("PLAY_LIST_CH0") >= 0) Then
                        playlist_CH0(demo_number) = stArrayin.Substring(14)
                    ElseIf (stArrayin.IndexOf("PLAY_LIST_CH1") >= 0) Then
                        playlist_CH1(demo_number) = stArrayin.Substring(14)
                    ElseIf (stArrayin.IndexOf("VOLUME_CH0") >= 0) Then
                        volume_CH0(demo_number) = Set_VOLUME_value2db(stArrayin.Substring(11))
                    ElseIf (stArrayin.IndexOf("VOLUME_CH1") >= 0) Then
                        volume_CH1(demo_number) = Set_VOLUME_value2db(stArrayin.Substring(11))
                    ElseIf (stArrayin.IndexOf("SPEED") >= 0) Then
                        speed_CH0(demo_number) = Set_SPEED_value2percent(stArrayin.Substring(6))
                    ElseIf (stArrayin.IndexOf("PITCH") >= 0) Then
                        pitch_CH0(demo_number) = Set_PITCH_value2percent(stArrayin.Substring(6))
                    End If

                    ' This check sits inside the line loop, so it runs once per playlist line, and
                    ' an empty playlist leaves the ROM info blank. When the ROM file is missing,
                    ' only the timestamp box shows the notice and the size shows blank.
                    If File.Exists(ArrComboBox_path(demo_number).Text) Then
                        'SoundROM file info.
                        SoundROMInfo = Get_ROMinfo(ArrComboBox_path(demo_number).Text)
                        TimeStampInfo = SoundROMInfo.Item1
                        SoundROMSizeInfo = SoundROMInfo.Item2
                        NumOfSentenceInfo = SoundROMInfo.Item3
                        NumOfPhraseInfo = SoundROMInfo.Item4
                    Else
                        TimeStampInfo = "--- No SoundROM ---"
                    End If
                Next
            End If
        End If

        ' All three branches end here, so the controls always reflect the values set above.
        ArrTextBox_playlist_CH0(demo_number).Text = playlist_CH0(demo_number)
        ArrTextBox_playlist_CH1(demo_number).Text = playlist_CH1(demo_number)
        ArrComboBox_Vol_CH0(demo_number).Text = volume_CH0(demo_number)
        ArrComboBox_Vol_CH1(demo_number).Text = volume_CH1(demo_number)
        ArrComboBox_Speed(demo_number).Text = speed_CH0(demo_number)
        ArrComboBox_Pitch(demo_number).Text = pitch_CH0(demo_number)

        ArrTextBox_TimeStamp(demo_number).Text = TimeStampInfo
        ' Blank size info becomes Val 0, which "#,###" formats as an empty string, so cleared
        ' slots show no size.
        ArrTextBox_SoundROMSize(demo_number).Text = Format(Val(SoundROMSizeInfo), "#,###")
        ArrTextBox_Sentences(demo_number).Text = NumOfSentenceInfo
        ArrTextBox_Phrases(demo_number).Text = NumOfPhraseInfo

    End Sub
    '------------------------------------------------------------------------------------
    ' Button Save 0 ~ 6 Click
    '------------------------------------------------------------------------------------
    Private Sub Button_Save0_Path_Click(sender As Object, e As EventArgs) Handles Button0_SavePath.Click
        ' The config path is written before the playlist is saved for the same slot.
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

    '------------------------------------------------------------------------------------
    'Save Path of SoundROM
    '------------------------------------------------------------------------------------
    Public Sub Write_SoundROMPath(demo_number As String)

        ' Rewrites the config through tempfile. Every line containing this slot's ProjectName
        ' becomes the description followed by the combo path, and all other lines but blank ones
        ' are copied, so the one blank line written at the end does not pile up. If no line
        ' matches, the path is not stored.
        Dim sw As New StreamWriter(tempfile, False, Encoding.GetEncoding("shift_jis"))
        ' The config is read in shift_jis, the same encoding used to write the temp copy.
        Dim stArray As String() = File.ReadAllLines(configfile, Encoding.GetEncoding("shift_jis"))
        Dim stArrayin As String

        For Each stArrayin In stArray
            If (stArrayin.IndexOf(ProjectName(demo_number)) >= 0) Then
                sw.WriteLine(Project_Description(demo_number) + ArrComboBox_path(demo_number).Text)
            ElseIf stArrayin <> "" Then
                sw.WriteLine(stArrayin)
            End If
        Next

        ' One blank line ends the file; blank lines are skipped on the next rewrite, so only one
        ' remains.
        sw.WriteLine()
        ' The old config is deleted before the Move, which cannot overwrite an existing file.
        File.Delete(configfile)
        ' Closing flushes tempfile and releases it so it can be moved into place.
        sw.Close()
        File.Move(tempfile, configfile)

    End Sub

End Class
