''' <summary>Write and Read Out, against the board's stand-ins.</summary>
Public Class BoardTests
    Inherits ProgramFolder

    ''' <summary>Slot 0 searched and saved with a custom ROM, slot 1 chosen and saved with its preset.</summary>
    Private Function SavedCustomAndPreset() As String
        ' RomWithPlaylist makes a 5000-byte ROM with a playlist beside it. WritePreset1 runs
        ' before SearchedAndSaved shows the main window, so pre1 is already in slot 1's preset
        ' folder when the window fills its path lists.
        Dim rom = RomWithPlaylist()
        WritePreset1()
        SearchedAndSaved(rom)
        ' Index 0 of slot 1's list is the preset, so this save records pre1 for slot 1 in the
        ' config. Slot 0 keeps the custom ROM.
        Main.ComboBox1_path.SelectedIndex = 0
        Main.Button1_SavePath.PerformClick()
        ' The custom ROM's path is returned so a test can rewrite that file later.
        Return rom
    End Function

    ''' <summary>Write, then Read Out and Read: the dialog of the slot, with the read-out file complete.</summary>
    Private Function WrittenAndRead(slot As Integer, length As Integer) As ReadOut
        Click("Button" & slot & "_WriteROM")
        ' board.log is waited on by its line count: one line after the write and two after the
        ' read. This makes the read start only once the write has logged.
        Assert.True(WaitFor(Function() File.Exists("board.log") AndAlso File.ReadAllLines("board.log").Length = 1))
        Click("ReadOut" & slot)
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.ReadOut
        dialog.ReadExe.PerformClick()
        ' Waiting on the exact size rather than on existence means the read-out file is complete.
        ' The size is 5000 for the custom ROM and 1234 for pre1.
        Assert.True(WaitFor(Function() File.ReadAllLines("board.log").Length = 2 AndAlso New FileInfo("ReadOut/SoundROM" & slot & ".bin").Length = length))
        Return dialog
    End Function

    <Fact>
    Public Sub Write_rebuilds_the_final_playlist_from_the_saved_slots_and_puts_the_rom_on_the_board_at_the_slot_address()
        SavedCustomAndPreset()

        Click("Button1_WriteROM")

        Assert.True(WaitFor(Function() File.Exists("board.log")))
        ' The final playlist is slot 0's custom playlist followed by slot 1's preset playlist, in
        ' slot order.
        Assert.Equal(Lines("tools/Custom/Demo0/playlist.txt").Concat(Lines("tools/Preset/PreDemo1/pre1.txt")), Lines("tools/finalplaylist/PlayList_C31D50.txt"))
        ' pre1 is expected at offset &H100000, the address the config gives slot 1 (0x00100000).
        Assert.Equal(File.ReadAllBytes("tools/Preset/PreDemo1/pre1.bin"), Bytes("board_flash.bin").Skip(&H100000))
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub Write_of_a_selection_that_differs_from_the_config_is_refused()
        SavedCustomAndPreset()
        ' Picking another entry without saving makes slot 1's selection differ from the config.
        Main.ComboBox1_path.SelectedIndex = 1

        Click("Button1_WriteROM")

        Assert.Equal({"Please save before writing, canceled to write"}, Said)
        ' The two-second limit keeps the negative check short. False means no write was started.
        Assert.False(WaitFor(Function() File.Exists("board.log"), 2))
    End Sub

    <Fact>
    Public Sub Read_and_Compare_of_a_custom_slot_show_same_then_wrong_data_and_size_after_the_rom_changes()
        Dim rom = SavedCustomAndPreset()
        Dim dialog = WrittenAndRead(0, 5000)

        dialog.CompareExe.PerformClick()
        Assert.Equal({"Same SIZE", "Same DATA"}, {dialog.Size_check.Text, dialog.Data_check.Text})

        Dim changed = File.ReadAllBytes(rom)
        ' Byte 4000 lies before the 32-byte trailer, which starts at 4968. Flipping one bit keeps
        ' the size and changes only the data.
        changed(4000) = CByte(changed(4000) Xor 1)
        File.WriteAllBytes(rom, changed)
        dialog.CompareExe.PerformClick()
        Assert.Equal({"Same SIZE", "Wrong DATA"}, {dialog.Size_check.Text, dialog.Data_check.Text})

        ' The read-out bytes plus one zero byte make a 5001-byte file, so the size check fails as
        ' well.
        File.WriteAllBytes(rom, File.ReadAllBytes("ReadOut/SoundROM0.bin").Concat({CByte(0)}).ToArray())
        dialog.CompareExe.PerformClick()
        Assert.Equal({"Wrong SIZE", "Wrong DATA"}, {dialog.Size_check.Text, dialog.Data_check.Text})
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub Read_and_Compare_of_a_preset_slot_compare_with_the_preset_file()
        SavedCustomAndPreset()
        ' 1234 is pre1's length, so the read must follow the preset's size.
        Dim dialog = WrittenAndRead(1, 1234)

        dialog.CompareExe.PerformClick()

        Assert.Empty(Said)
        Assert.Equal({"Same SIZE", "Same DATA"}, {dialog.Size_check.Text, dialog.Data_check.Text})
    End Sub

    <Fact>
    Public Sub Compare_before_any_read_names_the_missing_file_and_a_start_address_with_an_operator_is_refused()
        SavedCustomAndPreset()
        ' ReadOut0 opens the dialog without any write, so ReadOut/ holds nothing yet.
        Main.ReadOut0.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.ReadOut

        dialog.CompareExe.PerformClick()
        dialog.StartAddress.Text = "0x0&del"
        dialog.ReadExe.PerformClick()

        ' Messages appear in click order: Compare first names the absent read-out file, then Read
        ' rejects the address.
        Assert.Equal({"Not exist ReadOut: .\ReadOut\SoundROM0.bin", "Invalid Start Address: 0x0&del"}, Said)
        Assert.False(WaitFor(Function() File.Exists("board.log"), 2))
    End Sub

    <Fact>
    Public Sub Read_Out_of_an_unsaved_slot_or_an_empty_slot_gives_its_message()
        SavedCustomAndPreset()
        ' Slot 1's selection no longer matches what was saved, while slot 2 was never saved or
        ' written. Each gives a different message.
        Main.ComboBox1_path.SelectedIndex = 1

        Main.ReadOut1.PerformClick()
        Main.ReadOut2.PerformClick()

        Assert.Equal({"Please save before read/compare.", "Please write SoundROM at first."}, Said)
        Assert.False(SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.ReadOut.Visible)
    End Sub
End Class
