''' <summary>Additional SoundROM Update, from a slot's update button.</summary>
Public Class UpdateTests
    Inherits ProgramFolder

    ''' <summary>
    ''' Full paths returned by WriteRom. The constructor saves OldRom into slot 0 before every test.
    ''' </summary>
    Private ReadOnly OldRom As String
    Private ReadOnly NewRom As String

    Public Sub New()
        ' The first 1,800 bytes that both ROMs share: the existing ROM's phrase table (4 entries)
        ' at offset 4 and the new ROM's (100 entries) at offset 100, both with phrase 3 ending
        ' at 1,800, the end of the existing part.
        Dim head = Enumerable.Range(0, 1800).Select(Function(i) CByte(i Mod 251)).ToArray()
        ' Each table gets entries 0 to 3, each as two 4-byte integers: a start of 1000 + 200·i and
        ' a length of 200. For table 100 and i = 2, offset 116 holds 1400 and offset 120 holds
        ' 200.
        For Each table In {4, 100}
            For i = 0 To 3
                BitConverter.GetBytes(1000 + 200 * i).CopyTo(head, table + 8 * i)
                BitConverter.GetBytes(200).CopyTo(head, table + 8 * i + 4)
            Next
        Next
        ' Each ROM gets a PlayList text next to its ROMImage folder; the last test shows that
        ' deleting it brings a "No playlist" message.
        WriteFile("old/PlayList/old.txt", Playlist)
        OldRom = WriteRom("old/ROMImage/old.bin", 2000, 4, 1, head:=head)
        WriteFile("new/PlayList/new.txt", Playlist)
        NewRom = WriteRom("new/ROMImage/new.bin", 3000, 100, 2, head:=head, existingPart:=1800)
        SearchedAndSaved(OldRom)
    End Sub

    ''' <summary>The slot's update button, then a new ROM chosen with 256-byte sectors.</summary>
    Private Function Checked(rom As String) As Additional_SoundROM_Update
        Main.Button0_UpdateAddROM.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.Additional_SoundROM_Update
        dialog.Combobox_Sector.SelectedIndex = 0
        ' The reply is queued before the search click because the file dialog opened by the search
        ' takes its answer from Replies.
        Replies.Enqueue(rom)
        dialog.Button_SearchNewPath.PerformClick()
        dialog.Button_compare_ROM.PerformClick()
        Return dialog
    End Function

    <Fact>
    Public Sub The_update_button_opens_the_dialog_and_a_new_rom_based_on_the_existing_one_checks_OK()
        Main.Button0_UpdateAddROM.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.Additional_SoundROM_Update
        Assert.True(dialog.Visible)
        Assert.Equal({"Demo0_Update", OldRom, "2,000", "1", "4"}, {dialog.SoundROM_Demo.Text, dialog.Text_ExistPath.Text, dialog.Text_ExistSize.Text, dialog.Text_ExistSentence.Text, dialog.Text_ExistPhrase.Text})

        Checked(NewRom)

        Assert.Equal({NewRom, "3000", "2", "100"}, {dialog.Text_NewPath.Text, dialog.Text_NewSize.Text, dialog.Text_NewSentence.Text, dialog.Text_NewPhrase.Text})
        Assert.Equal(Bytes("old/ROMImage/old.bin").Take(1800), Bytes("tools/NewSoundROM/Demo0/ExistEOV.bin"))
        Assert.Equal(Bytes("new/ROMImage/new.bin").Take(1800), Bytes("tools/NewSoundROM/Demo0/NewEOV.bin"))
        ' The additional part starts at 1,792 = 7 × 256, the last 256-byte sector boundary not
        ' past the 1,800-byte shared part. So it repeats bytes 1,792 to 1,799, which NewEOV.bin
        ' also holds.
        Assert.Equal(Bytes("new/ROMImage/new.bin").Skip(1792), Bytes("tools/NewSoundROM/Demo0/AdditionalEOV.bin"))
        Assert.StartsWith("##### Check OK #####", dialog.TextBox_UpdateLog.Text)
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub Update_Playlist_and_Go_Update_save_the_new_rom_with_its_update_play_order_and_start_the_update()
        Dim dialog = Checked(NewRom)
        Click("Button_UpdatePlaylist", dialog)
        Dim playlists = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.set_playlist
        Assert.Equal("Demo0_Update", playlists.Playlist_Demo.Text)
        ' Expected to append tracks 41 to 50 to channel 0 after "1/3/12/", as the order built
        ' below shows.
        playlists.Button_SetPlaylist_41_50_CH0.PerformClick()
        playlists.Button_SetPlaylist_CH0.PerformClick()
        playlists.Button_SetPlaylist_CH1.PerformClick()

        Click("Button_GoUpdate", dialog)

        Dim order = "1/3/12/" & String.Concat(Enumerable.Range(41, 10).Select(Function(i) i & "/"))
        Assert.Equal(order, dialog.Text_UpdatePlaylist_CH0.Text)
        Assert.Equal("Demo0: Address=0x00000000=" & NewRom, Lines("tools/config.ini")(0))
        ' Go Update saves the new ROM into slot 0's config line and rewrites the custom playlist's
        ' first four lines with the chosen order. The file's last line still matches the last line
        ' of Playlist.
        Assert.Equal({"DIPSW_LANG,0", "ROM_ADRS,0x00000000", "PLAY_LIST_CH0," & order, "PLAY_LIST_CH1,2/"}, Lines("tools/Custom/Demo0/playlist.txt").Take(4))
        Assert.Equal(Playlist.Last(), Lines("tools/Custom/Demo0/playlist.txt").Last())
        ' The board update finishes after Go Update returns, so the test polls for board.log.
        Assert.True(WaitFor(Function() File.Exists("board.log")))
        ' 0x700 is 1,792, the offset where AdditionalEOV.bin begins.
        Assert.EndsWith("Update AdditionalEOV.bin at 0x700", File.ReadAllText("board.log").Trim())
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub Cancelling_the_choice_of_a_new_rom_before_any_is_chosen_leaves_the_dialog_as_it_was()
        Main.Button0_UpdateAddROM.PerformClick()
        Dim dialog = SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.Additional_SoundROM_Update
        Replies.Enqueue("Cancel")

        dialog.Button_SearchNewPath.PerformClick()

        Assert.Equal({"", ""}, {dialog.Text_NewPath.Text.Trim(), dialog.Text_NewSize.Text.Trim()})
        Assert.True(dialog.Visible)
        Assert.Empty(Said)
    End Sub

    <Fact>
    Public Sub A_new_rom_that_differs_in_the_existing_part_shows_the_error_and_Go_Update_refuses_it()
        Dim changed = Bytes("new/ROMImage/new.bin")
        ' Flipping the low bit of byte 1,500 changes the new ROM inside the first 1,800 bytes it
        ' shares with the existing ROM.
        changed(1500) = CByte(changed(1500) Xor 1)
        File.WriteAllBytes(NewRom, changed)

        Dim dialog = Checked(NewRom)
        Click("Button_GoUpdate", dialog)

        Assert.StartsWith("***** ERROR *****", dialog.TextBox_UpdateLog.Text)
        Assert.StartsWith("New SoundROM is NOT based on Exiting", Assert.Single(Said))
        ' Refusal leaves slot 0's config pointing at the old ROM, and no board update starts
        ' within the shorter wait.
        Assert.Equal("Demo0: Address=0x00000000=" & OldRom, Lines("tools/config.ini")(0))
        Assert.False(WaitFor(Function() File.Exists("board.log"), 2))
    End Sub

    <Fact>
    Public Sub A_slot_whose_rom_or_playlist_is_missing_or_whose_selection_is_unsaved_gets_its_message()
        ' A typed path that was never saved makes slot 0's update button refuse with "Please save
        ' before writing".
        Main.ComboBox0_path.Text = NewRom
        Main.Button0_UpdateAddROM.PerformClick()
        ' Slot 1 searches and saves the new ROM after its playlist file is deleted. The save
        ' reports "No playlist", whose text after that prefix is collapsed below, and slot 1's
        ' update button later reports E5002.
        File.Delete(Path.Combine(Folder, "new/PlayList/new.txt"))
        Replies.Enqueue(NewRom)
        Main.Button1_SearchPath.PerformClick()
        Main.Button1_SavePath.PerformClick()
        ' Slot 2 points at a file that does not exist, which gives E5001.
        Main.ComboBox2_path.Text = Path.Combine(Folder, "gone.bin")

        Main.Button2_UpdateAddROM.PerformClick()
        Main.Button1_UpdateAddROM.PerformClick()

        Assert.Equal({"Please save before writing, canceled to write", "No playlist", "No Demo2 SoundROM.Error Code:E5001", "No Demo1 Playlist.Error Code:E5002"},
                     Said.Select(Function(m) If(m.StartsWith("No playlist"), "No playlist", m)))
        ' None of the four cases opens the update dialog.
        Assert.False(SoundROM_Uodate_Tool_rev001.My.MyProject.Forms.Additional_SoundROM_Update.Visible)
    End Sub
End Class
