''' <summary>Start and Close.</summary>
Public Class StartTests
    Inherits ProgramFolder

    Private Sub WriteConfig(ParamArray slots As String())
        WriteFile("tools/config.ini", slots.Select(Function(rom, i) "Demo" & i & ": Address=0x00" & i & "00000=" & rom).ToArray())
    End Sub

    ''' <summary>
    ''' Adds one line per argument to tools/config.ini. The index i gives "Demo{i}:
    ''' Address=0x00{i}00000={rom}", so the second argument "pre1" becomes "Demo1:
    ''' Address=0x00100000=pre1". Seven arguments fill slots 0 to 6.
    ''' </summary>
    <Fact>
    Public Sub Start_shows_each_slot_from_its_rom_file_and_its_preset()
        ' After the path come the size, phrase count, sentence count and timestamp, as the
        ' assertions show: 5000 is shown as "5,000", with 3 sentences and 4 phrases.
        Dim rom = WriteRom("roms/ROMImage/song.bin", 5000, 4, 3, 1600000000)
        ' Slot 0's custom playlist. Only the first value of each VOLUME list sets the shown
        ' volume: 0x7D shows as "- 1.0db" and 0x43 as "-30.0db".
        WriteFile("tools/Custom/Demo0/playlist.txt", "DIPSW_LANG,0", "ROM_ADRS,0x00000000", "PLAY_LIST_CH0,1/2/3/", "PLAY_LIST_CH1,4/5/",
                  "VOLUME_CH0,0x7D/0x76/0x6E", "VOLUME_CH1,0x43/0x3B/0x33", "SPEED,100/90/110", "PITCH,100/95/105")
        WritePreset1()
        ' Slot 1 names the preset "pre1" instead of a file, so its row is filled from that
        ' preset's ROM and playlist; "-----" marks an empty slot.
        WriteConfig(rom, "pre1", "-----", "-----", "-----", "-----", "-----")

        Main.Show()

        ' Said collects every message box text, so an empty list means startup raised no error.
        Assert.Empty(Said)
        Assert.Equal({Shown(1600000000), "5,000", "3", "4"}, {Main.TextBox0_TimeStamp.Text, Main.TextBox0_SoundROMSize.Text, Main.TextBox0_Sentences.Text, Main.TextBox0_Phrases.Text})
        Assert.Equal({"1/2/3/", "4/5/", "- 1.0db", "-30.0db", "100/90/110"}, {Main.TextBox0_playlist_CH0.Text, Main.TextBox0_playlist_CH1.Text, Main.Combobox0_SelectVol_CH0.Text, Main.Combobox0_SelectVol_CH1.Text, Main.Combobox0_SelectSpeed.Text})
        Assert.Equal({"pre1", Shown(1700000000), "1,234", "6", "7"}, {Main.ComboBox1_path.Text, Main.TextBox1_TimeStamp.Text, Main.TextBox1_SoundROMSize.Text, Main.TextBox1_Sentences.Text, Main.TextBox1_Phrases.Text})
        Assert.Equal({"  0.0db:Max", "No Sound", "100/75/125"}, {Main.Combobox1_SelectVol_CH0.Text, Main.Combobox1_SelectVol_CH1.Text, Main.Combobox1_SelectSpeed.Text})
        ' An empty slot keeps "-----" in its path and playlist boxes but leaves the timestamp
        ' blank.
        Assert.Equal({"-----", "-----", ""}, {Main.ComboBox2_path.Text, Main.TextBox2_playlist_CH0.Text, Main.TextBox2_TimeStamp.Text})
    End Sub

    <Fact>
    Public Sub A_slot_with_a_preset_folder_and_a_saved_custom_rom_shows_its_own_playlist_values()
        WritePreset1()
        Dim rom = WriteRom("roms/ROMImage/hello.bin", 5000, 4, 3)
        ' Slot 1's saved custom playlist wins over the pre1 preset folder written above, so 0x7B
        ' shows as "- 2.0db".
        WriteFile("tools/Custom/Demo1/playlist.txt", "PLAY_LIST_CH0,1/2/3/", "VOLUME_CH0,0x7B/0x74/0x6C", "SPEED,100/90/110", "PITCH,100/95/105")
        WriteConfig("-----", rom, "-----", "-----", "-----", "-----", "-----")

        Main.Show()

        Assert.Equal({rom, "1/2/3/", "- 2.0db", "100/90/110"}, {Main.ComboBox1_path.Text, Main.TextBox1_playlist_CH0.Text, Main.Combobox1_SelectVol_CH0.Text, Main.Combobox1_SelectSpeed.Text})
    End Sub

    <Fact>
    Public Sub A_preset_whose_bin_and_txt_names_differ_shows_its_error_and_the_window_still_opens()
        WriteRom("tools/Preset/PreDemo2/one.bin", 100, 1, 1)
        WriteFile("tools/Preset/PreDemo2/other.txt", "SPEED,100/95/105")

        Main.Show()

        ' The preset folder's .bin and .txt names differ, which gives exactly one message naming
        ' the folder. Startup still goes on, with slot 0 left empty.
        Assert.Equal({"preset ROM name and playlist name should be same, please check .\tools\Preset\PreDemo2Folder"}, Said)
        Assert.True(Main.Visible)
        Assert.Equal("-----", Main.ComboBox0_path.Text)
    End Sub

    <Fact>
    Public Sub The_program_starts_with_the_main_window_and_ends_when_it_is_closed()
        Dim shownRows As String = Nothing
        Dim window As SoundROMUpdateTool = Nothing
        ' A Windows Forms timer ticks only while a message loop runs, so it first fires after Run
        ' below starts. It then polls every 200 ms until the main window is visible.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                If Main.Visible Then
                    ' Stopping first keeps a later tick from clicking Cancel again while the
                    ' window closes.
                    closer.Stop()
                    window = Main
                    shownRows = String.Join(" ", {Main.ComboBox0_path.Text, Main.ComboBox3_path.Text, Main.TextBox3_playlist_CH1.Text})
                    ' Cancel closes the main window, which ends the message loop and lets Run
                    ' return.
                    Main.Cancel_path.PerformClick()
                End If
            End Sub
        closer.Start()

        Dim program As New SoundROM_Uodate_Tool_rev001.My.MyApplication()
        ' Run blocks until the main window closes. With no config written, slots 0 and 3 and slot
        ' 3's CH1 playlist show "-----".
        program.Run(New String() {})

        Assert.Equal("----- ----- -----", shownRows)
        ' A disposed form shows the window was closed, not just hidden.
        Assert.True(window.IsDisposed)
    End Sub
End Class
