''' <summary>Search, choosing a slot's ROM, Save, Set Playlist, Setting and Back to Initial.</summary>
Public Class SlotTests
    Inherits ProgramFolder

    ''' <summary>Slot 0 saved with a custom ROM, slot 1 with a preset available but not chosen.</summary>
    Private Function SavedCustomSlot() As String
        ' The slot is set up by writing files directly rather than through Search and Save.
        Dim rom = RomWithPlaylist()
        WriteFile("tools/Custom/Demo0/playlist.txt", Playlist)
        WritePreset1()
        ' Only the config entry for address 0x00000000 is rewritten, giving slot 0 the custom
        ' ROM's path before the window reads the config.
        File.WriteAllText("tools/config.ini", File.ReadAllText("tools/config.ini").Replace("0x00000000=-----", "0x00000000=" & rom))
        ' Main.Show comes after every file is in place, since the window's path lists are filled
        ' from them.
        Main.Show()
        Return rom
    End Function

    <Fact>
    Public Sub Search_fills_the_slot_and_copies_the_playlist_beside_the_rom_to_the_custom_folder()
        Dim rom = RomWithPlaylist()
        Main.Show()
        Replies.Enqueue(rom)

        Main.Button3_SearchPath.PerformClick()

        Assert.Empty(Said)
        ' Size is shown with a group separator. Sentences (3) and phrases (4) come from the ROM's
        ' trailer. The playlists, volume and speed come from the playlist file, with
        ' 0x7D/0x76/0x6E shown as "- 1.0db".
        Assert.Equal({rom, "5,000", "3", "4", "1/3/12/", "2/", "- 1.0db", "100/90/110"}, {Main.ComboBox3_path.Text, Main.TextBox3_SoundROMSize.Text,
            Main.TextBox3_Sentences.Text, Main.TextBox3_Phrases.Text, Main.TextBox3_playlist_CH0.Text, Main.TextBox3_playlist_CH1.Text,
            Main.Combobox3_SelectVol_CH0.Text, Main.Combobox3_SelectSpeed.Text})
        ' Search alone, before any Save, copies the playlist unchanged into Custom/Demo3.
        Assert.Equal(Playlist, Lines("tools/Custom/Demo3/playlist.txt"))
    End Sub

    <Fact>
    Public Sub Search_of_a_rom_with_no_playlist_beside_it_says_so()
        ' No PlayList folder is written beside this ROM, so Search finds nothing to copy.
        Dim rom = WriteRom("roms/ROMImage/lonely.bin", 400, 1, 1)
        Main.Show()
        Replies.Enqueue(rom)

        Main.Button2_SearchPath.PerformClick()

        ' Assert.Single also requires that exactly one message was shown.
        Assert.StartsWith("No playlist", Assert.Single(Said))
        Assert.False(File.Exists("tools/Custom/Demo2/playlist.txt"))
    End Sub

    <Fact>
    Public Sub Choosing_the_preset_the_saved_path_or_none_refreshes_the_slot()
        ' pre0 is written before SavedCustomSlot shows the window, so it leads slot 0's list.
        WriteRom("tools/Preset/PreDemo0/pre0.bin", 1234, 7, 6)
        WriteFile("tools/Preset/PreDemo0/pre0.txt", "VOLUME_CH0,0x00/0x00/0x00", "VOLUME_CH1,0x7F/0x78/0x70", "SPEED,100/75/125", "PITCH,0/0/0")
        Dim rom = SavedCustomSlot()
        Dim slot = Function() {Main.TextBox0_playlist_CH0.Text, Main.Combobox0_SelectVol_CH0.Text, Main.Combobox0_SelectSpeed.Text, Main.TextBox0_SoundROMSize.Text, Main.TextBox0_Phrases.Text}
        ' The list order is: preset name, then saved path, then "-----".
        Assert.Equal({"pre0", rom, "-----"}, Main.ComboBox0_path.Items.Cast(Of String)())

        Main.ComboBox0_path.SelectedIndex = 0
        ' For a preset, the playlist box shows its name and volume 0x00 reads "No Sound". Size and
        ' phrases come from pre0.bin's trailer.
        Assert.Equal({"pre0", "No Sound", "100/75/125", "1,234", "7"}, slot())

        Main.ComboBox0_path.SelectedIndex = 2
        ' "-----" clears the slot: dashes in the text fields and empty size and phrases.
        Assert.Equal({"-----", "-----", "-----", "", ""}, slot())

        Main.ComboBox0_path.SelectedIndex = 1
        ' Reselecting the saved path reloads from the ROM and its custom playlist.
        Assert.Equal({"1/3/12/", "- 1.0db", "100/90/110", "5,000", "4"}, slot())
    End Sub

    <Fact>
    Public Sub Save_of_a_custom_slot_stores_its_path_its_playlist_and_its_rom_info()
        Dim rom = RomWithPlaylist()
        Main.Show()
        Replies.Enqueue(rom)
        Main.Button3_SearchPath.PerformClick()
        Main.Combobox3_SelectVol_CH0.SelectedIndex = 6
        Main.Combobox3_SelectSpeed.SelectedIndex = 2
        Main.TextBox3_playlist_CH1.Text = "7/8/"

        Main.Button3_SavePath.PerformClick()

        Assert.Equal("Demo3: Address=0x00300000=" & rom, Lines("tools/config.ini")(3))
        Assert.Equal("Demo2: Address=0x00200000=-----", Lines("tools/config.ini")(2))
        ' The first eight lines are rebuilt: language set to the slot number, the slot address,
        ' the edited CH1 list, volume index 6 as 0x79/0x72/0x6A and speed index 2 as 100/85/115.
        ' Lines from the ninth on are kept.
        Assert.Equal({"DIPSW_LANG,3", "ROM_ADRS,0x00300000", "PLAY_LIST_CH0,1/3/12/", "PLAY_LIST_CH1,7/8/", "VOLUME_CH0,0x79/0x72/0x6A", "VOLUME_CH1,0x7F/0x78/0x70", "SPEED,100/85/115", "PITCH,100/95/105"}.Concat(Playlist.Skip(8)),
                     Lines("tools/Custom/Demo3/playlist.txt"))
        ' The timestamp uses the trailer's 1700000000 in the window's display form.
        Assert.Equal({"TimeStamp," & Shown(1700000000), "SoundROMSize,5,000", "Sentences,3", "Phrases,4"}, Lines("tools/Custom/Demo3/SoundROM_Info.txt"))
    End Sub

    <Fact>
    Public Sub Save_of_a_preset_slot_stores_its_name_and_its_preset_playlist()
        SavedCustomSlot()
        Main.ComboBox1_path.SelectedIndex = 0
        ' Volume index 28 for CH1 is written as 0x01/0x00/0x00.
        Main.Combobox1_SelectVol_CH1.SelectedIndex = 28

        Main.Button1_SavePath.PerformClick()

        Assert.Equal("Demo1: Address=0x00100000=pre1", Lines("tools/config.ini")(1))
        ' A preset's own text file is rewritten in place, with language 1 and the slot address. No
        ' play list lines are added.
        Assert.Equal({"DIPSW_LANG,1", "ROM_ADRS,0x00100000", "VOLUME_CH0,0x7F/0x78/0x70", "VOLUME_CH1,0x01/0x00/0x00", "SPEED,100/75/125", "PITCH,0/0/0", "; プリセット"}, Lines("tools/Preset/PreDemo1/pre1.txt"))
        Assert.False(File.Exists("tools/Custom/Demo1/SoundROM_Info.txt"))
    End Sub

    <Fact>
    Public Sub Set_Playlist_loads_the_checks_sets_and_clears_ranges_and_hands_the_order_to_the_slot()
        SavedCustomSlot()

        ' The button is clicked by name because it is not reachable as a member.
        Click("Button0_SetPlaylist")
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.set_playlist
        ' The checks are loaded from PLAY_LIST_CH0 1/3/12/ and PLAY_LIST_CH1 2/.
        Assert.Equal({1, 3, 12}, Enumerable.Range(1, 50).Where(Function(i) dialog.CheckBox_playlist_CH0(i).Checked))
        Assert.Equal({2}, Enumerable.Range(1, 50).Where(Function(i) dialog.CheckBox_playlist_CH1(i).Checked))

        ' Setting 41-50 and clearing 1-10 leaves 12 and 41 to 50 on CH0. Setting then clearing
        ' 11-20 leaves CH1 at 2.
        dialog.Button_SetPlaylist_41_50_CH0.PerformClick()
        dialog.Button_ClearPlaylist_01_10_CH0.PerformClick()
        dialog.Button_SetPlaylist_CH0.PerformClick()
        dialog.Button_SetPlaylist_11_20_CH1.PerformClick()
        dialog.Button_ClearPlaylist_11_20_CH1.PerformClick()
        dialog.Button_SetPlaylist_CH1.PerformClick()
        Main.Button0_SavePath.PerformClick()

        ' The set button scans boxes 1 to 50, so the list comes out ascending: "12/41/42/.../50/".
        Dim order = "12/" & String.Concat(Enumerable.Range(41, 10).Select(Function(i) i & "/"))
        Assert.Equal({order, "2/"}, {Main.TextBox0_playlist_CH0.Text, Main.TextBox0_playlist_CH1.Text})
        Assert.Contains("PLAY_LIST_CH0," & order, Lines("tools/Custom/Demo0/playlist.txt"))
    End Sub

    <Fact>
    Public Sub Set_Playlist_of_an_empty_slot_or_a_preset_warns()
        SavedCustomSlot()
        ' Slot 1 now holds a preset while slot 2 was never set, so each Set Playlist click gives
        ' its own warning.
        Main.ComboBox1_path.SelectedIndex = 0

        Click("Button2_SetPlaylist")
        Click("Button1_SetPlaylist")

        Assert.Equal({"Please set SoundROM at first.", "Preset playlist cannot be modified."}, Said)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is set_playlist)
    End Sub

    <Fact>
    Public Sub Setting_loads_the_modes_and_repeats_Save_writes_them_and_Cancel_drops_them()
        SavedCustomSlot()
        Main.Button0_Setting.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.parameter
        ' Mode 0 reads "Immediately" and mode 1 "After Current Phrase". REPEAT_CH0 3 shows "3" and
        ' REPEAT_CH1 0xFF shows "forever".
        Assert.Equal({"Immediately", "After Current Phrase", "After Current Phrase", "Immediately", "Immediately", "After Current Phrase", "3", "forever"},
                     {dialog.Combobox_SelectStopMode_CH0.Text, dialog.Combobox_SelectStopMode_CH1.Text, dialog.Combobox_SelectPauseMode_CH0.Text, dialog.Combobox_SelectPauseMode_CH1.Text,
                      dialog.Combobox_SelectMuteMode_CH0.Text, dialog.Combobox_SelectMuteMode_CH1.Text, dialog.Combobox_SelectRepeat_CH0.Text, dialog.Combobox_SelectRepeat_CH1.Text})

        ' Stop mode index 1 is saved as 1 and repeat index 10 as 20.
        dialog.Combobox_SelectStopMode_CH0.SelectedIndex = 1
        dialog.Combobox_SelectRepeat_CH1.SelectedIndex = 10
        dialog.Button_SaveSetting.PerformClick()
        ' The change made after saving is dropped by Cancel, which also disposes the dialog.
        dialog.Combobox_SelectMuteMode_CH0.SelectedIndex = 1
        dialog.Cancel_setting.PerformClick()

        Assert.Equal(Playlist.Select(Function(l) If(l = "STOP_TYPE_CH0,0", "STOP_TYPE_CH0,1", If(l = "REPEAT_CH1,0xFF", "REPEAT_CH1,20", l))), Lines("tools/Custom/Demo0/playlist.txt"))
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub Setting_shows_a_repeat_in_hex_as_its_number_and_saves_a_blank_repeat_as_1()
        SavedCustomSlot()
        ' The playlist is reduced to the two repeat lines so the saved file can be compared whole.
        WriteFile("tools/Custom/Demo0/playlist.txt", "REPEAT_CH0,0xFE", "REPEAT_CH1,7")
        Main.Button0_Setting.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.parameter
        ' 0xFE is shown as its decimal value, 254.
        Assert.Equal({"254", "7"}, {dialog.Combobox_SelectRepeat_CH0.Text, dialog.Combobox_SelectRepeat_CH1.Text})

        dialog.Combobox_SelectRepeat_CH1.Text = ""
        dialog.Button_SaveSetting.PerformClick()

        ' The save writes CH0 back in decimal and the blank CH1 as 1.
        Assert.Equal({"REPEAT_CH0,254", "REPEAT_CH1,1"}, Lines("tools/Custom/Demo0/playlist.txt"))
        ' Saving leaves the dialog open, so it is closed here.
        dialog.Close()
    End Sub

    <Fact>
    Public Sub Setting_of_a_slot_with_no_custom_playlist_warns()
        ' Demo4 has no custom playlist, so Setting only warns.
        Main.Show()

        Main.Button4_Setting.PerformClick()

        Assert.Equal({"Demo4 is not set custom SoundROM."}, Said)
    End Sub

    <Fact>
    Public Sub Back_to_Initial_on_No_keeps_everything_and_on_Yes_brings_tools_init_back()
        SavedCustomSlot()
        WriteFile("ReadOut/SoundROM0.bin", "read")

        ' On "No", nothing is removed, neither the read-out file nor the custom playlist.
        Replies.Enqueue("No")
        Main.BacktoDefault.PerformClick()
        Assert.True(File.Exists("ReadOut/SoundROM0.bin"))
        Assert.True(File.Exists("tools/Custom/Demo0/playlist.txt"))

        Replies.Enqueue("Yes")
        ' On "Yes", ReadOut/ is emptied and tools/ returns to the tools_init copy. This restores
        ' the config and keeps the empty Demo6 folder.
        Main.BacktoDefault.PerformClick()
        Assert.Empty(Directory.GetFiles("ReadOut"))
        Assert.False(File.Exists("tools/Custom/Demo0/playlist.txt"))
        Assert.Equal(File.ReadAllText("tools_init/config.ini"), File.ReadAllText("tools/config.ini"))
        Assert.True(Directory.Exists("tools/Custom/Demo6"))
        Assert.Equal("Please close this tool, and start up again.", Said.Last())
    End Sub
End Class
