' Checks whether a new sound ROM image extends the existing one and, if it does, cuts out the
' added tail and starts writing it. On load the form reads the existing image's info through
' SoundROMUpdateTool.Get_ROMinfo, fills its text boxes and dumps the existing phrase data to
' ExistEOV.bin. Choosing a new image dumps the same span of the new image and its sector-aligned
' tail, then compares that span with ExistEOV.bin byte by byte. The result is kept in
' compare_result as the text "True" or "False", and both the compare button and GoUpdate act only
' on that stored result. GoUpdate rewrites the playlist, copies paths and playlists back into
' SoundROMUpdateTool's per-demo controls and launches UpdateROM.bat with the tail's start address.
Imports System.IO
Imports System.Text

Public Class Additional_SoundROM_Update
    ''' <summary>
    ''' Start address of AdditionalEOV.bin inside the new image, stored as a decimal string by
    ''' ROM_Check_New and turned into hex for UpdateROM.bat.
    ''' </summary>
    Public Wadd As String
    Public NewSoundROMFolder As String
    ''' <summary>
    ''' Demo index as text; it must be set before the form loads because it picks the tools folders
    ''' and is used as an index into ProjectName and SoundROMUpdateTool's per-demo arrays.
    ''' </summary>
    Public demo_number_add As String
    Public AdditionalUpdateFolder_Path As String
    Public CustomUpdateFolder_Path As String

    ''' <summary>
    ''' Path of the image in use; it must be set before the form loads, since the Load handler reads
    ''' it at once.
    ''' </summary>
    Public ExistSoundROM_Path
    ''' <summary>
    ''' Tuple from Get_ROMinfo, used in the Load handler as Item1 time stamp, Item2 size, Item3
    ''' sentence count and Item4 phrase count.
    ''' </summary>
    Private SoundROMInfo
    Private TimeStampInfo
    Private SoundROMSizeInfo
    Private NumOfSentenceInfo
    Private NumOfPhraseInfo
    ''' <summary>
    ''' Holds "True" only after ROM_Check_New found the new image's leading span identical to
    ''' ExistEOV.bin; the Load handler resets it to "False".
    ''' </summary>
    Private compare_result As String
    ''' <summary>
    ''' The Load handler fills indices 0 to 6 with seven project names.
    ''' </summary>
    Private ProjectName(7) As String
    Private Log_comment As String

#Region "SoundROM Update Tool"

    Private Sub SoundROM_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SoundROMInfo = SoundROMUpdateTool.Get_ROMinfo(ExistSoundROM_Path)
        TimeStampInfo = SoundROMInfo.Item1
        SoundROMSizeInfo = SoundROMInfo.Item2
        NumOfSentenceInfo = SoundROMInfo.Item3
        NumOfPhraseInfo = SoundROMInfo.Item4

        Text_ExistTimeStamp.Text = TimeStampInfo
        Text_ExistSize.Text = Format(Val(SoundROMSizeInfo), "#,###")
        Text_ExistSentence.Text = NumOfSentenceInfo
        Text_ExistPhrase.Text = NumOfPhraseInfo
        Text_ExistPath.Text = ExistSoundROM_Path
        ' Both folders are relative to the working directory and must already exist, since
        ' ROM_Check_Exist writes into the first one right below.
        AdditionalUpdateFolder_Path = (".\tools\NewSoundROM\Demo" + demo_number_add + "\")
        CustomUpdateFolder_Path = (".\tools\Custom\Demo" + demo_number_add + "\")
        ' Runs after the sentence and phrase boxes are filled, because ROM_Check_Exist sizes its
        ' tables from their text.
        ROM_Check_Exist(Text_ExistPath.Text)
        compare_result = "False"
        Log_comment = ""
        Signal_Green.BackColor = Color.LightSteelBlue
        Signal_Red.BackColor = Color.MistyRose

        With Combobox_Sector
            .Text = ""
            .Items.Clear()
            .BeginUpdate()

            .Items.Add("  256")
            .Items.Add("  512")
            .Items.Add("1,024")
            .Items.Add("2,048")
            .Items.Add("4,096")
            .Items.Add("8,192")

            .EndUpdate()
            ' Index 4 selects "4,096", so the tail of a new image is cut at 4,096-byte boundaries
            ' unless another size is picked.
            .SelectedIndex = 4

        End With

        ProjectName(0) = ("Demo0_Update")
        ProjectName(1) = ("Demo1_Update")
        ProjectName(2) = ("Demo2_Update")
        ProjectName(3) = ("Demo3_Update")
        ProjectName(4) = ("Demo4_Update")
        ProjectName(5) = ("Demo5_Update")
        ProjectName(6) = ("Demo6_Update")

    End Sub

    Private Sub Button_SearchNewPath_Click(sender As Object, e As EventArgs) Handles Button_SearchNewPath.Click

        ' If the dialog is cancelled, Text_NewPath keeps its previous text: a path chosen before is
        ' examined again, and with none chosen yet nothing is done.
        Browse_NewSoundrom(demo_number_add)
        If Text_NewPath.Text.Trim() = "" Then Exit Sub
        Dim NewSoundROMInfo = SoundROMUpdateTool.Get_ROMinfo(Text_NewPath.Text)
        Dim TimeStampInfo = NewSoundROMInfo.Item1
        Dim SoundROMSizeInfo = NewSoundROMInfo.Item2
        Dim NumOfSentenceInfo = NewSoundROMInfo.Item3
        Dim NumOfPhraseInfo = NewSoundROMInfo.Item4

        Text_NewTimeStamp.Text = TimeStampInfo
        Text_NewSize.Text = SoundROMSizeInfo
        Text_NewPhrase.Text = NumOfPhraseInfo
        Text_NewSentence.Text = NumOfSentenceInfo
        ROM_Check_New(Text_NewPath.Text, "New")

    End Sub

    ''' <summary>
    ''' Cuts the existing image down to its phrase data. The Int32 32 bytes before the end of the
    ''' file is the offset of a table of 8-byte entries, one per phrase, each holding a data offset
    ''' and a length. The last entry's offset plus its length marks where phrase data ends. For
    ''' example, with the table at 4,096 and 100 phrases, entry 99 is read at 4,096 + 8 × 99 =
    ''' 4,888.
    ''' </summary>
    Public Sub ROM_Check_Exist(ByVal SoundROMPath As String)

        Dim Text_ExistSentenceValue As String = Text_ExistSentence.Text
        Dim Text_ExistPhraseValue As String = Text_ExistPhrase.Text

        Dim buffer32 As Byte() = File.ReadAllBytes(SoundROMPath)
        Dim Table_offset32 As Integer = BitConverter.ToInt32(buffer32, buffer32.Length - 32)

        ' The phrase count is text from the box and is converted implicitly. A count of 0 gives
        ' empty arrays, and the read at index -1 after the loop then throws.
        Dim Data_EventAdrs_org_dec32(Text_ExistPhraseValue - 1) As Integer '[phrase]
        Dim Data_EventOfs_org_dec32(Text_ExistPhraseValue - 1) As Integer  '[Pharase]
        Dim Data_EventLen_org_dec32(Text_ExistPhraseValue - 1) As Integer '[Pharase]

        For i As Integer = 0 To Text_ExistPhraseValue - 1
            Data_EventAdrs_org_dec32(i) = Table_offset32 + (2 * 4 * i)
            Data_EventOfs_org_dec32(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_org_dec32(i))
            Data_EventLen_org_dec32(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_org_dec32(i) + 4)
        Next

        Dim soundrom_exist_length As Integer = Data_EventOfs_org_dec32(Text_ExistPhraseValue - 1) + Data_EventLen_org_dec32(Text_ExistPhraseValue - 1)
        Dim soundrom_exist_part(soundrom_exist_length - 1) As Byte

        ' ExistEOV.bin is the reference that ROM_Check_New compares the matching span of the new
        ' image against.
        Array.Copy(buffer32, 0, soundrom_exist_part, 0, soundrom_exist_length)

        File.WriteAllBytes(AdditionalUpdateFolder_Path + "ExistEOV.bin", soundrom_exist_part)

        ' existsoundrom
        Dim EOV_offset_exist_dec_hex_exist = BitConverter.ToInt32(buffer32, buffer32.Length - 16)
        Dim Data_EventAdrs_org_dec4_exist(Text_ExistSentenceValue - 1) As Integer '[phrase]

        Dim Data_EventAdrs_org_dec4_write_exist(Text_ExistSentenceValue - 1) As Integer  '[Pharase]

        For i As Integer = 0 To Text_ExistSentenceValue - 1

            Data_EventAdrs_org_dec4_exist(i) = EOV_offset_exist_dec_hex_exist + (8 * i)
            Data_EventAdrs_org_dec4_write_exist(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_org_dec4_exist(i))

        Next

    End Sub

    ''' <summary>
    ''' Reads the new image using the same table layout, writes three parts and sets compare_result
    ''' and Wadd. The index used for the span reduces to the existing phrase count minus 1, so
    ''' NewEOV_org_part.bin covers exactly as many phrases as ExistEOV.bin. For example, with 120
    ''' new and 100 existing phrases, entry 120 − 1 − 20 = 99 is used.
    ''' </summary>
    Public Sub ROM_Check_New(ByVal SoundROMPath As String, ByVal ExistNew As String)

        ' The size is formatted with thousands separators here and converted back to a number
        ' implicitly when the tail length is computed.
        Dim Text_NewSizeValue As String = Format(Val(Text_NewSize.Text), "#,###")
        Dim Text_NewSentenceValue As String = Text_NewSentence.Text
        Dim Text_NewPhraseValue As String = Text_NewPhrase.Text

        Dim buffer32 As Byte() = File.ReadAllBytes(SoundROMPath)
        Dim Table_offset32 As Integer = BitConverter.ToInt32(buffer32, buffer32.Length - 32)

        Dim Data_EventAdrs_org_dec32(Text_NewPhraseValue - 1) As Integer '[Exist path]
        Dim Data_EventOfs_org_dec32(Text_NewPhraseValue - 1) As Integer '[Exist path]
        Dim Data_EventLen_org_dec32(Text_NewPhraseValue - 1) As Integer '[Exist path]


        For i As Integer = 0 To Text_NewPhraseValue - 1

            Data_EventAdrs_org_dec32(i) = Table_offset32 + (2 * 4 * i)
            Data_EventOfs_org_dec32(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_org_dec32(i))
            Data_EventLen_org_dec32(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_org_dec32(i) + 4)

        Next

        Dim EOV_offset_exist_dec_hex = BitConverter.ToInt32(buffer32, buffer32.Length - 16)
        Dim soundrom_exist_length As Integer = Data_EventOfs_org_dec32(Text_NewPhraseValue - 1 - (Text_NewPhraseValue - Text_ExistPhrase.Text)) + Data_EventLen_org_dec32(Text_NewPhraseValue - 1 - (Text_NewPhraseValue - Text_ExistPhrase.Text))


        Dim soundrom_exist_part(soundrom_exist_length - 1) As Byte

        Array.Copy(buffer32, 0, soundrom_exist_part, 0, soundrom_exist_length)

        File.WriteAllBytes(AdditionalUpdateFolder_Path + "NewEOV_org_part.bin", soundrom_exist_part)

        ' The Int32 found at the offset stored 16 bytes before the end gives the length of the new
        ' image's data, which is written to NewEOV.bin.
        Dim soundrom_new_length As Integer = BitConverter.ToInt32(buffer32, EOV_offset_exist_dec_hex)
        Dim soundrom_new_part(soundrom_new_length - 1) As Byte

        Array.Copy(buffer32, 0, soundrom_new_part, 0, soundrom_new_length)

        File.WriteAllBytes(AdditionalUpdateFolder_Path + "NewEOV.bin", soundrom_new_part)

        Dim soundrom_new_sector As String = Combobox_Sector.Text

        ' The start is rounded down to a multiple of the sector size, and the tail runs from there
        ' to the end of the image. For example, a data length of 10,000 with sector 4,096 gives
        ' 10,000 \ 4,096 = 2 and a start of 8,192; with a size of 20,000 the tail is 11,808 bytes.
        ' CLng turns the selected text such as "4,096" into 4096.
        Dim soundrom_update_part_length As Integer = Text_NewSizeValue - ((soundrom_new_length \ CLng(soundrom_new_sector)) * soundrom_new_sector)
        Dim soundrom_update_part(soundrom_update_part_length - 1) As Byte
        Dim update_startadress As Integer = ((soundrom_new_length \ CLng(soundrom_new_sector)) * soundrom_new_sector)

        Array.Copy(buffer32, update_startadress, soundrom_update_part, 0, soundrom_update_part_length)

        File.WriteAllBytes(AdditionalUpdateFolder_Path + "AdditionalEOV.bin", soundrom_update_part)

        ' Stored as a decimal string; GoUpdate converts it to hex for the batch file.
        Wadd = update_startadress


        Dim file1 As String = AdditionalUpdateFolder_Path + "ExistEOV.bin"
        Dim file2 As String = AdditionalUpdateFolder_Path + "NewEOV_org_part.bin"

        'ファイルを開く
        Dim fs1 As FileStream = Nothing
        Dim fs2 As FileStream = Nothing

        fs1 = File.Open(file1, FileMode.Open, FileAccess.Read)
        fs2 = File.Open(file2, FileMode.Open, FileAccess.Read)

        'すべてのバイトを一つひとつ読み込んで比較する
        Dim flag As Boolean = True
        Dim b1 As Integer
        ' The loop stops at the first difference or at the end of the first file. A length
        ' difference also counts as a difference: a longer second file still returns a byte where
        ' the first returns -1, and a shorter one returns -1 first. So flag stays True only when
        ' length and content are equal.
        Do
            b1 = fs1.ReadByte()
            Dim b2 As Integer = fs2.ReadByte()
            If b1 <> b2 Then
                flag = False
                Exit Do
            End If
        Loop While b1 <> -1

        ' Assigning the Boolean to this String field stores "True" or "False", which the click
        ' handlers compare as text.
        compare_result = flag
        'ファイルを閉じる
        fs1.Close()
        fs2.Close()

        Dim Table_offset_new_hex = BitConverter.ToInt32(buffer32, buffer32.Length - 16)

        Dim Data_EventAdrs_dec_hex_new(Text_NewSentenceValue - 1) As Integer
        Dim Data_EventOfs_dec_hex_new(Text_NewSentenceValue - 1) As Integer


        For i As Integer = 0 To Text_NewSentenceValue - 1

            Data_EventAdrs_dec_hex_new(i) = Table_offset_new_hex + (2 * 4 * i)
            Data_EventOfs_dec_hex_new(i) = BitConverter.ToInt32(buffer32, Data_EventAdrs_dec_hex_new(i))

        Next

    End Sub

    ''' <summary>
    ''' Only reports the result kept by the last ROM_Check_New and does not compare again. Both
    ''' signals are reset first so that only one of them is lit.
    ''' </summary>
    Private Sub Button_compare_ROM_Click(sender As Object, e As EventArgs) Handles Button_compare_ROM.Click

        Signal_Green.BackColor = Color.LightSteelBlue
        Signal_Red.BackColor = Color.MistyRose

        If compare_result = "True" Then

            Log_comment = "##### Check OK ##### (" & Date.Now & ")" & vbCrLf & " Exist Path: "
            Log_comment = Log_comment + Text_ExistPath.Text & vbCrLf & " New Path:   " & Text_NewPath.Text
            Signal_Green.BackColor = Color.Aqua
            TextBox_UpdateLog.Text = Log_comment

        Else
            Log_comment = "***** ERROR ***** (" & Date.Now & ")" & vbCrLf & "New SoundROM is not based on Existing SoundROM or Set Wrong" & vbCrLf & " Exist Path: "
            Log_comment = Log_comment + Text_ExistPath.Text & vbCrLf & " New Path:   " & Text_NewPath.Text

            Signal_Red.BackColor = Color.Crimson
            TextBox_UpdateLog.Text = Log_comment
        End If

    End Sub

    Public Sub Browse_NewSoundrom(ByVal demo_number As String)

        Dim ofd As New OpenFileDialog

        ofd.Filter = "Bin File(*.bin;)|*.bin|All Files(*.*)|*.*"

        If ofd.ShowDialog() = DialogResult.OK Then

            Text_NewPath.Text = ofd.FileName
        End If

        ofd.Dispose()

    End Sub
    ''' <summary>
    ''' Runs only when the last comparison passed. The playlist beside the new image is rewritten
    ''' into a temporary Shift_JIS file, which then replaces playlist.txt in tempplaylistpath.
    ''' Without that playlist the file steps are skipped, but the tool update and batch start still
    ''' run.
    ''' </summary>
    Private Sub GoUpdate(sender As Object, e As EventArgs) Handles Button_GoUpdate.Click

        Dim tempplaylistpath As String = AdditionalUpdateFolder_Path & NewSoundROMFolder & "\"
        ' The playlist path is derived from the ROM path: every "ROMImage" becomes "PlayList",
        ' including those in folder names, and the extension becomes .txt.
        Dim beforeplaylistpath As String = Path.ChangeExtension(Text_NewPath.Text.Replace("ROMImage", "PlayList"), "txt")

        If compare_result = "True" Then

            Dim langsetting As String = SoundROMUpdateTool.playlist_DIPSW(demo_number_add)
            Dim startadrs As String = SoundROMUpdateTool.playlist_ADRS(demo_number_add)

            If System.IO.File.Exists(beforeplaylistpath) Then

                Dim file As System.IO.StreamWriter
                file = New System.IO.StreamWriter(tempplaylistpath & ".\tempplaylist2.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))

                For Each line As String In System.IO.File.ReadAllLines(beforeplaylistpath, System.Text.Encoding.GetEncoding("shift_jis"))

                    ' The checks run in this order and the first match wins. Each matching line is
                    ' replaced whole, not only the matched text.
                    If line.IndexOf("DIPSW_LANG,0") >= 0 Then

                        file.WriteLine(langsetting)

                    Else
                        If line.IndexOf("ROM_ADRS,0x00000000") >= 0 Then
                            file.WriteLine(startadrs)

                        Else
                            If line.IndexOf("PLAY_LIST_CH0") >= 0 Then
                                file.WriteLine("PLAY_LIST_CH0," + Text_UpdatePlaylist_CH0.Text)

                            Else

                                If line.IndexOf("PLAY_LIST_CH1") >= 0 Then
                                    file.WriteLine("PLAY_LIST_CH1," + Text_UpdatePlaylist_CH1.Text)

                                Else
                                    file.WriteLine(line)

                                End If
                            End If
                        End If
                    End If
                Next

                ' ファイルをクローズする
                file.Close()
                ' File.Delete does not fail when playlist.txt is missing, so the move also works
                ' on a first run.
                System.IO.File.Delete(tempplaylistpath & "\playlist.txt")
                System.IO.File.Move(tempplaylistpath & ".\tempplaylist2.txt", tempplaylistpath & "\playlist.txt")
                ' Any playlist.txt already in the custom folder is overwritten.
                System.IO.File.Copy(AdditionalUpdateFolder_Path & "playlist.txt", CustomUpdateFolder_Path & ".\playlist.txt", True)

            End If

            ' demo_number_add is converted implicitly to an index into the tool's per-demo
            ' controls before the path and playlist are saved.
            SoundROMUpdateTool.ArrComboBox_path(demo_number_add).Text = Text_NewPath.Text
            SoundROMUpdateTool.ArrTextBox_playlist_CH0(demo_number_add).Text = Text_UpdatePlaylist_CH0.Text
            SoundROMUpdateTool.ArrTextBox_playlist_CH1(demo_number_add).Text = Text_UpdatePlaylist_CH1.Text
            SoundROMUpdateTool.Write_SoundROMPath(demo_number_add)
            SoundROMUpdateTool.Save_Playlist(demo_number_add)

            Log_comment = Log_comment + vbCrLf + "Saved correctly (" & Date.Now & ")" & vbCrLf +
                          " note) New SoundROM info is copied to Demo" + demo_number_add
            TextBox_UpdateLog.Text = Log_comment

            ' Hex turns the decimal text in Wadd into hexadecimal, so a start of 8,192 is passed
            ' as 2000.
            Dim arguments As String = String.Format("{0} {1}", "AdditionalEOV.bin", Hex(Wadd))

            System.Diagnostics.Process.Start(".\tools\UpdateROM.bat", arguments)


            Exit Sub

        Else
            MessageBox.Show("New SoundROM is NOT based on Exiting " + vbCrLf _
                                       + "Please check New SoundROM", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
    ''' <summary>
    ''' Starts the same batch job as GoUpdate for a given address, with no comparison check.
    ''' </summary>
    Public Sub WriteROM(ByVal Waddress As String)

        Dim arguments As String = String.Format("{0} {1}", "AdditionalEOV.bin", Hex(Waddress))

        System.Diagnostics.Process.Start(".\tools\UpdateROM.bat", arguments)

    End Sub

    Private Sub set_playlist_update_Click(sender As Object, e As EventArgs) Handles Button_UpdatePlaylist.Click

        ' Both the empty text and the placeholder "-----" mean that no new image has been chosen
        ' yet.
        If Text_NewPath.Text = "" Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Text_NewPath.Text = "-----" Then
            MessageBox.Show("Please set SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        SoundROMUpdateTool.set_Demo_playlist = ProjectName(demo_number_add)
        set_playlist.Playlist_Demo.Text = SoundROM_Demo.Text
        ' Show returns without waiting for the playlist form to close, so PlaylistMode is 1 only
        ' while Show runs and is back to 0 when Load_Demo_Playlist is called.
        SoundROMUpdateTool.PlaylistMode = 1
        set_playlist.Show()
        SoundROMUpdateTool.PlaylistMode = 0
        set_playlist.Load_Demo_Playlist()

    End Sub

    Private Sub Button_SaveUpdate_Click(sender As Object, e As EventArgs) Handles Button_SaveUpdate.Click


    End Sub


    Private Sub Cancel_update_Click(sender As Object, e As EventArgs) Handles Cancel_update.Click
        Me.Close()

    End Sub
#End Region

End Class
