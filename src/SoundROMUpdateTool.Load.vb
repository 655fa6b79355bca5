' Sets up a form that manages seven numbered demo slots (0 to 6), each pairing a sound ROM file
' with playlist settings, and lets the user browse for each slot's ROM. The load handler first
' gathers the designer controls into arrays indexed by slot number and fills the per-slot string
' tables and the volume, speed and pitch choice lists. It then scans each slot's preset folder,
' reads each slot's ROM path from configfile and shows that ROM's details, fills each path combo
' box, and finally pulls volume, speed, pitch and playlist text from preset or custom text files.
' The order matters: the preset scan must set PresetSoundRomName before the config pass and the
' combo fill compare against it. The seven browse buttons only pass their slot number to
' Browse_Soundrom.
Option Explicit On
Imports System.IO
Imports System.Text

Partial Public Class SoundROMUpdateTool
    Inherits Form

    Private Sub SoundROMUpdateTool_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each control array is indexed by slot number, so element i of every array belongs to the
        ' same demo slot; all later loops from 0 to 6 rely on this alignment.
        ArrComboBox_path = New ComboBox() {ComboBox0_path, ComboBox1_path, ComboBox2_path, ComboBox3_path, ComboBox4_path, ComboBox5_path, ComboBox6_path}
        ArrTextBox_playlist_CH0 = New TextBox() {TextBox0_playlist_CH0, TextBox1_playlist_CH0, TextBox2_playlist_CH0, TextBox3_playlist_CH0, TextBox4_playlist_CH0, TextBox5_playlist_CH0, TextBox6_playlist_CH0}
        ArrTextBox_playlist_CH1 = New TextBox() {TextBox0_playlist_CH1, TextBox1_playlist_CH1, TextBox2_playlist_CH1, TextBox3_playlist_CH1, TextBox4_playlist_CH1, TextBox5_playlist_CH1, TextBox6_playlist_CH1}
        ArrTextBox_TimeStamp = New TextBox() {TextBox0_TimeStamp, TextBox1_TimeStamp, TextBox2_TimeStamp, TextBox3_TimeStamp, TextBox4_TimeStamp, TextBox5_TimeStamp, TextBox6_TimeStamp}
        ArrTextBox_SoundROMSize = New TextBox() {TextBox0_SoundROMSize, TextBox1_SoundROMSize, TextBox2_SoundROMSize, TextBox3_SoundROMSize, TextBox4_SoundROMSize, TextBox5_SoundROMSize, TextBox6_SoundROMSize}
        ArrTextBox_Sentences = New TextBox() {TextBox0_Sentences, TextBox1_Sentences, TextBox2_Sentences, TextBox3_Sentences, TextBox4_Sentences, TextBox5_Sentences, TextBox6_Sentences}
        ArrTextBox_Phrases = New TextBox() {TextBox0_Phrases, TextBox1_Phrases, TextBox2_Phrases, TextBox3_Phrases, TextBox4_Phrases, TextBox5_Phrases, TextBox6_Phrases}

        ArrComboBox_Vol_CH0 = New ComboBox() {Combobox0_SelectVol_CH0, Combobox1_SelectVol_CH0, Combobox2_SelectVol_CH0, Combobox3_SelectVol_CH0, Combobox4_SelectVol_CH0, Combobox5_SelectVol_CH0, Combobox6_SelectVol_CH0}
        ArrComboBox_Vol_CH1 = New ComboBox() {Combobox0_SelectVol_CH1, Combobox1_SelectVol_CH1, Combobox2_SelectVol_CH1, Combobox3_SelectVol_CH1, Combobox4_SelectVol_CH1, Combobox5_SelectVol_CH1, Combobox6_SelectVol_CH1}
        ' Holds the same fourteen boxes as the two channel arrays: CH0 boxes at 0 to 6 and CH1
        ' boxes at 7 to 13, so one loop from 0 to 13 fills both channels.
        ArrComboBox_Vol = New ComboBox() {Combobox0_SelectVol_CH0, Combobox1_SelectVol_CH0, Combobox2_SelectVol_CH0, Combobox3_SelectVol_CH0, Combobox4_SelectVol_CH0, Combobox5_SelectVol_CH0, Combobox6_SelectVol_CH0, Combobox0_SelectVol_CH1, Combobox1_SelectVol_CH1, Combobox2_SelectVol_CH1, Combobox3_SelectVol_CH1, Combobox4_SelectVol_CH1, Combobox5_SelectVol_CH1, Combobox6_SelectVol_CH1}
        ArrComboBox_Speed = New ComboBox() {Combobox0_SelectSpeed, Combobox1_SelectSpeed, Combobox2_SelectSpeed, Combobox3_SelectSpeed, Combobox4_SelectSpeed, Combobox5_SelectSpeed, Combobox6_SelectSpeed}
        ArrComboBox_Pitch = New ComboBox() {Combobox0_SelectPitch, Combobox1_SelectPitch, Combobox2_SelectPitch, Combobox3_SelectPitch, Combobox4_SelectPitch, Combobox5_SelectPitch, Combobox6_SelectPitch}

        ' Shift_JIS is used only to read configfile below; the playlist text files are read with
        ' File.ReadAllLines' default encoding.
        Dim sjisEnc As Encoding
        sjisEnc = Encoding.GetEncoding("shift_jis")

        ' Each description is the key prefix searched for in configfile lines; the text after it
        ' becomes that slot's ROM path, so the line "Demo2: Address=0x00200000=abc.bin" gives
        ' ROM_Path(2) = "abc.bin".
        Project_Description(0) = "Demo0: Address=0x00000000="
        Project_Description(1) = "Demo1: Address=0x00100000="
        Project_Description(2) = "Demo2: Address=0x00200000="
        Project_Description(3) = "Demo3: Address=0x00300000="
        Project_Description(4) = "Demo4: Address=0x00400000="
        Project_Description(5) = "Demo5: Address=0x00500000="
        Project_Description(6) = "Demo6: Address=0x00600000="

        ' The address for slot i repeats the one in Project_Description(i) and playlist_ADRS(i);
        ' when changing a slot's address, keep all three in step.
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

        playlist_DIPSW(0) = "DIPSW_LANG,0"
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

        ' Starts at zero for every slot.
        AddionalROMUpdate(0) = 0
        AddionalROMUpdate(1) = 0
        AddionalROMUpdate(2) = 0
        AddionalROMUpdate(3) = 0
        AddionalROMUpdate(4) = 0
        AddionalROMUpdate(5) = 0
        AddionalROMUpdate(6) = 0

        ' Relative paths, so they resolve against the process's current directory rather than the
        ' executable's folder.
        PresetDemoFolder(0) = ".\tools\Preset\PreDemo0"
        PresetDemoFolder(1) = ".\tools\Preset\PreDemo1"
        PresetDemoFolder(2) = ".\tools\Preset\PreDemo2"
        PresetDemoFolder(3) = ".\tools\Preset\PreDemo3"
        PresetDemoFolder(4) = ".\tools\Preset\PreDemo4"
        PresetDemoFolder(5) = ".\tools\Preset\PreDemo5"
        PresetDemoFolder(6) = ".\tools\Preset\PreDemo6"

        ' "-----" is the "nothing here" marker: the preset scan below replaces it only when a
        ' matching file exists, and later checks compare against it to detect an empty slot.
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

        ' Overwritten by the scan below, but the ROM read for a preset rebuilds the path from the
        ' folder and name instead of using this value.
        PresetSoundRomPath(0) = "-----"
        PresetSoundRomPath(1) = "-----"
        PresetSoundRomPath(2) = "-----"
        PresetSoundRomPath(3) = "-----"
        PresetSoundRomPath(4) = "-----"
        PresetSoundRomPath(5) = "-----"
        PresetSoundRomPath(6) = "-----"

        ' A slot's custom settings are read only if this folder holds a playlist.txt.
        CustomFolderPath(0) = ".\tools\Custom\Demo0"
        CustomFolderPath(1) = ".\tools\Custom\Demo1"
        CustomFolderPath(2) = ".\tools\Custom\Demo2"
        CustomFolderPath(3) = ".\tools\Custom\Demo3"
        CustomFolderPath(4) = ".\tools\Custom\Demo4"
        CustomFolderPath(5) = ".\tools\Custom\Demo5"
        CustomFolderPath(6) = ".\tools\Custom\Demo6"

        ' Thirty entries, index-aligned with volume_db, so entry i here sits in the same position
        ' as label i there.
        volume_value(0) = "0x7F/0x78/0x70"
        volume_value(1) = "0x7E/0x78/0x70"
        volume_value(2) = "0x7D/0x76/0x6E"
        volume_value(3) = "0x7C/0x75/0x6D"
        volume_value(4) = "0x7B/0x74/0x6C"
        volume_value(5) = "0x7A/0x73/0x6B"
        volume_value(6) = "0x79/0x72/0x6A"
        volume_value(7) = "0x78/0x71/0x69"
        volume_value(8) = "0x77/0x70/0x68"
        volume_value(9) = "0x76/0x6F/0x67"
        volume_value(10) = "0x75/0x6E/0x66"
        volume_value(11) = "0x74/0x6D/0x65"
        volume_value(12) = "0x73/0x6C/0x64"
        volume_value(13) = "0x72/0x6B/0x63"
        volume_value(14) = "0x71/0x6A/0x62"
        volume_value(15) = "0x70/0x69/0x61"
        volume_value(16) = "0x6F/0x68/0x60"
        volume_value(17) = "0x6E/0x67/0x5F"
        volume_value(18) = "0x6D/0x66/0x5E"
        volume_value(19) = "0x67/0x5F/0x57"
        volume_value(20) = "0x61/0x59/0x51"
        volume_value(21) = "0x5B/0x53/0x4B"
        volume_value(22) = "0x4F/0x47/0x3F"
        volume_value(23) = "0x43/0x3B/0x33"
        volume_value(24) = "0x37/0x2F/0x27"
        volume_value(25) = "0x2B/0x23/0x1B"
        volume_value(26) = "0x1F/0x17/0x0F"
        volume_value(27) = "0x13/0x0B/0x03"
        volume_value(28) = "0x01/0x00/0x00"
        volume_value(29) = "0x00/0x00/0x00"

        ' The volume boxes list these labels in index order, so a box's item position equals the
        ' index into this table and into volume_value.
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
        volume_db(29) = "No Sound"

        ' Six entries each for speed and pitch, filled in the same index order as the speed and
        ' pitch boxes below.
        speed_value(0) = "100/95/105"
        speed_value(1) = "100/90/110"
        speed_value(2) = "100/85/115"
        speed_value(3) = "100/80/120"
        speed_value(4) = "100/75/125"
        speed_value(5) = "0/0/0"

        speed_percent(0) = "100/95/105"
        speed_percent(1) = "100/90/110"
        speed_percent(2) = "100/85/115"
        speed_percent(3) = "100/80/120"
        speed_percent(4) = "100/75/125"
        speed_percent(5) = "0/0/0"

        pitch_value(0) = "100/95/105"
        pitch_value(1) = "100/90/110"
        pitch_value(2) = "100/85/115"
        pitch_value(3) = "100/80/120"
        pitch_value(4) = "100/75/125"
        pitch_value(5) = "0/0/0"

        pitch_percent(0) = "100/95/105"
        pitch_percent(1) = "100/90/110"
        pitch_percent(2) = "100/85/115"
        pitch_percent(3) = "100/80/120"
        pitch_percent(4) = "100/75/125"
        pitch_percent(5) = "0/0/0"

        ' Runs once at load; each of the fourteen volume boxes gets all thirty labels in the same
        ' order.
        For j As Integer = 0 To 13
            With ArrComboBox_Vol(j)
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

        For j As Integer = 0 To 6
            With ArrComboBox_Speed(j)
                .Items.Add(speed_percent(0))
                .Items.Add(speed_percent(1))
                .Items.Add(speed_percent(2))
                .Items.Add(speed_percent(3))
                .Items.Add(speed_percent(4))
                .Items.Add(speed_percent(5))
            End With
        Next

        For j As Integer = 0 To 6
            With ArrComboBox_Pitch(j)
                .Items.Add(pitch_percent(0))
                .Items.Add(pitch_percent(1))
                .Items.Add(pitch_percent(2))
                .Items.Add(pitch_percent(3))
                .Items.Add(pitch_percent(4))
                .Items.Add(pitch_percent(5))
            End With
        Next

        ''====== Check Preset Demo ROM ===================
        PlaylistMode = "0"
        ' For a slot whose preset folder exists, every top-level .bin and .txt is visited, and the
        ' last one enumerated leaves its path and name in the preset arrays. A folder without a
        ' .bin keeps "-----" as the ROM name.
        For i As Integer = 0 To 6
            If Directory.Exists(PresetDemoFolder(i)) Then

                Dim files As String() = Directory.GetFiles(PresetDemoFolder(i), "*.bin", SearchOption.TopDirectoryOnly)
                For Each bin_file As String In files
                    PresetSoundRomPath(i) = bin_file
                    PresetSoundRomName(i) = Path.GetFileNameWithoutExtension(bin_file)
                Next

                Dim files_txt As String() = Directory.GetFiles(PresetDemoFolder(i), "*.txt", SearchOption.TopDirectoryOnly)
                For Each file_txt As String In files_txt
                    PresetPlaylistPath(i) = file_txt
                    PresetPlaylistName(i) = Path.GetFileNameWithoutExtension(file_txt)
                Next

                ' Names are compared without extensions, so "a.bin" with "a.txt" passes. A folder
                ' holding only one of the two types fails because one side is still "-----". An
                ' empty folder passes because both sides are "-----". The message does not stop
                ' loading.
                If (PresetPlaylistName(i) <> PresetSoundRomName(i)) Then
                    MessageBox.Show("preset ROM name and playlist name should be same, please check " & PresetDemoFolder(i) & "Folder", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        Next

        ' configfile is re-read once per slot. Any line containing the slot's key sets the path,
        ' and a later matching line overrides an earlier one. The path is taken after the prefix
        ' length, which assumes the key starts the line.
        For i As Integer = 0 To 6
            Dim lines As String() = File.ReadAllLines(configfile, sjisEnc)
            For Each line As String In lines
                If (line.IndexOf(Project_Description(i)) >= 0) Then
                    ROM_Path(i) = line.Substring(Project_Description(i).Length, line.Length - Project_Description(i).Length)
                    ArrComboBox_path(i).Text = ROM_Path(i)
                    ROM_path_on_config(i) = ROM_Path(i)
                    ' Empty or "-----" paths leave the four info boxes untouched.
                    If (ROM_Path(i) <> "" And ROM_Path(i) <> "-----") Then
                        ' A config path equal to the preset ROM name is treated as the preset, and
                        ' the file is read from the preset folder as name plus ".bin" rather than
                        ' as a path.
                        If (ROM_Path(i) = PresetSoundRomName(i)) Then
                            SoundROMInfo = Get_ROMinfo(PresetDemoFolder(i) & "\" & PresetSoundRomName(i) & ".bin")
                            TimeStampInfo = SoundROMInfo.Item1
                            SoundROMSizeInfo = SoundROMInfo.Item2
                            NumOfSentenceInfo = SoundROMInfo.Item3
                            NumOfPhraseInfo = SoundROMInfo.Item4
                        ElseIf (File.Exists(ROM_Path(i))) Then
                            SoundROMInfo = Get_ROMinfo(ROM_Path(i))
                            TimeStampInfo = SoundROMInfo.Item1
                            SoundROMSizeInfo = SoundROMInfo.Item2
                            NumOfSentenceInfo = SoundROMInfo.Item3
                            NumOfPhraseInfo = SoundROMInfo.Item4
                        Else
                            ' A path naming a missing file shows "No SoundROM" and blanks the
                            ' other details.
                            TimeStampInfo = "No SoundROM"
                            SoundROMSizeInfo = ""
                            NumOfSentenceInfo = ""
                            NumOfPhraseInfo = ""
                        End If
                        ArrTextBox_TimeStamp(i).Text = TimeStampInfo
                        ' Val returns 0 for an empty or non-numeric string, and the "#,###"
                        ' pattern shows zero as empty text; a size of "1048576" shows as
                        ' "1,048,576".
                        ArrTextBox_SoundROMSize(i).Text = Format(Val(SoundROMSizeInfo), "#,###")
                        ArrTextBox_Sentences(i).Text = NumOfSentenceInfo
                        ArrTextBox_Phrases(i).Text = NumOfPhraseInfo
                    End If
                End If
            Next
        Next

        ' Adding the items to the ComboBox. ''
        For i As Integer = 0 To 6
            ' Each slot's list is the preset ROM name if one was found, then the config path
            ' unless it is "-----", then "-----" as the way to clear the slot.
            With ArrComboBox_path(i)
                If (PresetSoundRomName(i) <> "-----") Then
                    .Items.Add(PresetSoundRomName(i))
                End If
                If (ROM_path_on_config(i) <> "-----") Then
                    .Items.Add(ROM_path_on_config(i))
                End If
                .Items.Add("-----")
                ' Setting Text after the items exist lets the box match it to an item in its list.
                .Text = ROM_Path(i)
            End With
        Next

        ''====== Get VOLUME/SPEED/PITCH/PLAYLIST from playlist.txt on preset Folder or custome Folder ===========
        For i As Integer = 0 To 6
            ' An empty or cleared slot shows "-----" in all six of its playlist, volume, speed and
            ' pitch controls.
            If (ArrComboBox_path(i).Text = "" Or ArrComboBox_path(i).Text = "-----") Then
                ArrTextBox_playlist_CH0(i).Text = "-----"
                ArrTextBox_playlist_CH1(i).Text = "-----"
                ArrComboBox_Vol_CH0(i).Text = "-----"
                ArrComboBox_Vol_CH1(i).Text = "-----"
                ArrComboBox_Speed(i).Text = "-----"
                ArrComboBox_Pitch(i).Text = "-----"
            ElseIf (ArrComboBox_path(i).Text = PresetSoundRomName(i)) Then
                ' Every .txt under the preset folder is read, including subfolders, so a later
                ' file overwrites values from an earlier one. PLAY_LIST lines are not read in this
                ' branch: the playlist boxes keep the preset name that choosing it put there.
                Dim files_txt As String() = Directory.GetFiles(PresetDemoFolder(i), "*.txt", SearchOption.AllDirectories)
                For Each file_txt As String In files_txt
                    Dim lines As String() = File.ReadAllLines(file_txt)
                    For Each line As String In lines
                        ' Check order matters because a line matches on the first key found
                        ' anywhere in it. Each value is taken after the key plus one separator
                        ' character (11 for VOLUME_CHn, 6 for SPEED and PITCH), so "VOLUME_CH0"
                        ' followed by one separator and "0x7F/0x78/0x70" yields "0x7F/0x78/0x70".
                        ' A matching line must therefore start with its key and be longer than
                        ' that offset.
                        If (line.IndexOf("VOLUME_CH0") >= 0) Then
                            ArrComboBox_Vol_CH0(i).Text = Set_VOLUME_value2db(line.Substring(11))
                        ElseIf (line.IndexOf("VOLUME_CH1") >= 0) Then
                            ArrComboBox_Vol_CH1(i).Text = Set_VOLUME_value2db(line.Substring(11))
                        ElseIf (line.IndexOf("SPEED") >= 0) Then
                            ArrComboBox_Speed(i).Text = Set_SPEED_value2percent(line.Substring(6))
                        ElseIf (line.IndexOf("PITCH") >= 0) Then
                            ArrComboBox_Pitch(i).Text = Set_PITCH_value2percent(line.Substring(6))
                        End If
                    Next
                Next
            ElseIf (File.Exists(CustomFolderPath(i) & "\playlist.txt")) Then
                Dim files_txt As String() = Directory.GetFiles(CustomFolderPath(i), "*.txt", SearchOption.AllDirectories)
                For Each file_txt As String In files_txt
                    Dim lines As String() = File.ReadAllLines(file_txt)
                    For Each line As String In lines
                        ' PLAY_LIST_CH0 and PLAY_LIST_CH1 are both 13 characters, so 14 skips the
                        ' key and one separator; they are tested before VOLUME, SPEED and PITCH so
                        ' a playlist line is never taken for a setting.
                        If (line.IndexOf("PLAY_LIST_CH0") >= 0) Then
                            ArrTextBox_playlist_CH0(i).Text = line.Substring(14)
                        ElseIf (line.IndexOf("PLAY_LIST_CH1") >= 0) Then
                            ArrTextBox_playlist_CH1(i).Text = line.Substring(14)
                        ElseIf (line.IndexOf("VOLUME_CH0") >= 0) Then
                            ArrComboBox_Vol_CH0(i).Text = Set_VOLUME_value2db(line.Substring(11))
                        ElseIf (line.IndexOf("VOLUME_CH1") >= 0) Then
                            ArrComboBox_Vol_CH1(i).Text = Set_VOLUME_value2db(line.Substring(11))
                        ElseIf (line.IndexOf("SPEED") >= 0) Then
                            ArrComboBox_Speed(i).Text = Set_SPEED_value2percent(line.Substring(6))
                        ElseIf (line.IndexOf("PITCH") >= 0) Then
                            ArrComboBox_Pitch(i).Text = Set_PITCH_value2percent(line.Substring(6))
                        End If
                    Next
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each browse button passes its own slot number (0 to 6), which Browse_Soundrom uses as the
    ''' index into the slot arrays filled at load.
    ''' </summary>
    Private Sub Button_search_path_demo0_Click(sender As Object, e As EventArgs) Handles Button0_SearchPath.Click
        Browse_Soundrom(0)
    End Sub

    Private Sub Button_search_path_demo1_Click(sender As Object, e As EventArgs) Handles Button1_SearchPath.Click
        Browse_Soundrom(1)
    End Sub

    Private Sub Button_search_path_demo2_Click(sender As Object, e As EventArgs) Handles Button2_SearchPath.Click
        Browse_Soundrom(2)
    End Sub

    Private Sub Button_search_path_demo3_Click(sender As Object, e As EventArgs) Handles Button3_SearchPath.Click
        Browse_Soundrom(3)
    End Sub

    Private Sub Button_search_path_demo4_Click(sender As Object, e As EventArgs) Handles Button4_SearchPath.Click
        Browse_Soundrom(4)
    End Sub

    Private Sub Button_search_path_demo5_Click(sender As Object, e As EventArgs) Handles Button5_SearchPath.Click
        Browse_Soundrom(5)
    End Sub

    Private Sub Button_search_path_demo6_Click(sender As Object, e As EventArgs) Handles Button6_SearchPath.Click
        Browse_Soundrom(6)
    End Sub


End Class
