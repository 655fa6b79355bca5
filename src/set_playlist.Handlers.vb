' Lets the user pick which of items 1 to 50 belong to two channel playlists, CH0 and CH1, for one
' of seven demo slots on SoundROMUpdateTool. On load, the form builds two checkbox arrays, indexed
' so that the array index equals the item number. It also turns the demo name held in
' SoundROMUpdateTool.set_Demo_playlist into demo_number. Load_Demo_Playlist reads the
' slash-separated text of that slot's text boxes into the checkboxes and highlights the slot. The
' Set buttons write the checked numbers back to the same text boxes and to
' Additional_SoundROM_Update. Load_Demo_Playlist uses the arrays and demo_number, so it only works
' after Load has filled them.
Partial Public Class set_playlist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Element 0 of each array repeats item 1 and is never read by the loops here, which all start
    ''' at 1. This keeps CheckBox_playlist_CH0(5) pointing at the fifth checkbox, so loop counters
    ''' can be used directly as playlist numbers.
    ''' </summary>
    Private Sub set_playlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '全てのチェックボックスをまとめて配列化(CH0)
        CheckBox_playlist_CH0 = {
            CheckBox0_playlist_CH0_1,  'ダミー
            CheckBox0_playlist_CH0_1, CheckBox0_playlist_CH0_2, CheckBox0_playlist_CH0_3, CheckBox0_playlist_CH0_4, CheckBox0_playlist_CH0_5,
            CheckBox0_playlist_CH0_6, CheckBox0_playlist_CH0_7, CheckBox0_playlist_CH0_8, CheckBox0_playlist_CH0_9, CheckBox0_playlist_CH0_10,
            CheckBox0_playlist_CH0_11, CheckBox0_playlist_CH0_12, CheckBox0_playlist_CH0_13, CheckBox0_playlist_CH0_14, CheckBox0_playlist_CH0_15,
            CheckBox0_playlist_CH0_16, CheckBox0_playlist_CH0_17, CheckBox0_playlist_CH0_18, CheckBox0_playlist_CH0_19, CheckBox0_playlist_CH0_20,
            CheckBox0_playlist_CH0_21, CheckBox0_playlist_CH0_22, CheckBox0_playlist_CH0_23, CheckBox0_playlist_CH0_24, CheckBox0_playlist_CH0_25,
            CheckBox0_playlist_CH0_26, CheckBox0_playlist_CH0_27, CheckBox0_playlist_CH0_28, CheckBox0_playlist_CH0_29, CheckBox0_playlist_CH0_30,
            CheckBox0_playlist_CH0_31, CheckBox0_playlist_CH0_32, CheckBox0_playlist_CH0_33, CheckBox0_playlist_CH0_34, CheckBox0_playlist_CH0_35,
            CheckBox0_playlist_CH0_36, CheckBox0_playlist_CH0_37, CheckBox0_playlist_CH0_38, CheckBox0_playlist_CH0_39, CheckBox0_playlist_CH0_40,
            CheckBox0_playlist_CH0_41, CheckBox0_playlist_CH0_42, CheckBox0_playlist_CH0_43, CheckBox0_playlist_CH0_44, CheckBox0_playlist_CH0_45,
            CheckBox0_playlist_CH0_46, CheckBox0_playlist_CH0_47, CheckBox0_playlist_CH0_48, CheckBox0_playlist_CH0_49, CheckBox0_playlist_CH0_50
        }

        '全てのチェックボックスをまとめて配列化(CH1)
        CheckBox_playlist_CH1 = {
            CheckBox0_playlist_CH1_1,  'ダミー
            CheckBox0_playlist_CH1_1, CheckBox0_playlist_CH1_2, CheckBox0_playlist_CH1_3, CheckBox0_playlist_CH1_4, CheckBox0_playlist_CH1_5,
            CheckBox0_playlist_CH1_6, CheckBox0_playlist_CH1_7, CheckBox0_playlist_CH1_8, CheckBox0_playlist_CH1_9, CheckBox0_playlist_CH1_10,
            CheckBox0_playlist_CH1_11, CheckBox0_playlist_CH1_12, CheckBox0_playlist_CH1_13, CheckBox0_playlist_CH1_14, CheckBox0_playlist_CH1_15,
            CheckBox0_playlist_CH1_16, CheckBox0_playlist_CH1_17, CheckBox0_playlist_CH1_18, CheckBox0_playlist_CH1_19, CheckBox0_playlist_CH1_20,
            CheckBox0_playlist_CH1_21, CheckBox0_playlist_CH1_22, CheckBox0_playlist_CH1_23, CheckBox0_playlist_CH1_24, CheckBox0_playlist_CH1_25,
            CheckBox0_playlist_CH1_26, CheckBox0_playlist_CH1_27, CheckBox0_playlist_CH1_28, CheckBox0_playlist_CH1_29, CheckBox0_playlist_CH1_30,
            CheckBox0_playlist_CH1_31, CheckBox0_playlist_CH1_32, CheckBox0_playlist_CH1_33, CheckBox0_playlist_CH1_34, CheckBox0_playlist_CH1_35,
            CheckBox0_playlist_CH1_36, CheckBox0_playlist_CH1_37, CheckBox0_playlist_CH1_38, CheckBox0_playlist_CH1_39, CheckBox0_playlist_CH1_40,
            CheckBox0_playlist_CH1_41, CheckBox0_playlist_CH1_42, CheckBox0_playlist_CH1_43, CheckBox0_playlist_CH1_44, CheckBox0_playlist_CH1_45,
            CheckBox0_playlist_CH1_46, CheckBox0_playlist_CH1_47, CheckBox0_playlist_CH1_48, CheckBox0_playlist_CH1_49, CheckBox0_playlist_CH1_50
        }

        'ここでオープンされているフォームからコンボボックスに選択されている番号を取得
        If (SoundROMUpdateTool.set_Demo_playlist = "Demo0" Or SoundROMUpdateTool.set_Demo_playlist = "Demo0_Update") Then
            ' A demo name and its "_Update" variant pick the same slot, so "Demo3" and
            ' "Demo3_Update" both give 3. If the name matches none of the fourteen strings, no
            ' branch runs and demo_number keeps whatever value it already held.
            demo_number = 0
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo1" Or SoundROMUpdateTool.set_Demo_playlist = "Demo1_Update") Then
            demo_number = 1
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo2" Or SoundROMUpdateTool.set_Demo_playlist = "Demo2_Update") Then
            demo_number = 2
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo3" Or SoundROMUpdateTool.set_Demo_playlist = "Demo3_Update") Then
            demo_number = 3
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo4" Or SoundROMUpdateTool.set_Demo_playlist = "Demo4_Update") Then
            demo_number = 4
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo5" Or SoundROMUpdateTool.set_Demo_playlist = "Demo5_Update") Then
            demo_number = 5
        ElseIf (SoundROMUpdateTool.set_Demo_playlist = "Demo6" Or SoundROMUpdateTool.set_Demo_playlist = "Demo6_Update") Then
            demo_number = 6
        End If


    End Sub

    ''' <summary>
    ''' Writes the CH0 selection as each checked number followed by "/". For example, ticking 1, 3
    ''' and 12 gives "1/3/12/", and ticking nothing gives an empty string. The result goes to both
    ''' the current slot's text box on SoundROMUpdateTool and the CH0 update text box on
    ''' Additional_SoundROM_Update. The form stays open afterwards.
    ''' </summary>
    Private Sub Button_SetPlaylist_CH0_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_CH0.Click
        '選択変更を"/"で区切った文字列にする

        'setボタンチェックの変更,メインフォームのtextboxにも渡す
        Dim strSelectedCH0 As String = ""
        Dim i As Integer

        '変数stringにチェックがついてるものを代入
        For i = 1 To 50
            ' Starting at 1 skips the placeholder in element 0, so item 1 is written once rather
            ' than twice.
            If CheckBox_playlist_CH0(i).Checked = True Then
                ' The "D" format writes plain decimal digits without padding, so 5 becomes "5".
                ' This matches the "/5/" pattern that Load_Demo_Playlist searches for, so a saved
                ' list reads back the same way.
                strSelectedCH0 = strSelectedCH0 & i.ToString("D") & "/"
            End If
        Next i

        ' demo_number picks the slot, so it has to lie within the bounds of
        ' ArrTextBox_playlist_CH0. Otherwise this assignment throws.
        SoundROMUpdateTool.ArrTextBox_playlist_CH0(demo_number).Text = strSelectedCH0
        Additional_SoundROM_Update.Text_UpdatePlaylist_CH0.Text = strSelectedCH0

    End Sub

    ''' <summary>
    ''' Same as the CH0 handler, but reads the CH1 checkboxes and writes to the CH1 text boxes. A
    ''' selection of 2 and 50 gives "2/50/".
    ''' </summary>
    Private Sub Button_SetPlaylist_CH1_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_CH1.Click
        '選択変更を"/"で区切った文字列にする

        'setボタンチェックの変更,メインフォームのtextboxにも渡す
        Dim strSelectedCH1 As String = ""
        Dim i As Integer

        '変数stringにチェックがついてるものを代入
        For i = 1 To 50
            If CheckBox_playlist_CH1(i).Checked = True Then
                strSelectedCH1 = strSelectedCH1 & i.ToString("D") & "/"
            End If
        Next i

        SoundROMUpdateTool.ArrTextBox_playlist_CH1(demo_number).Text = strSelectedCH1
        Additional_SoundROM_Update.Text_UpdatePlaylist_CH1.Text = strSelectedCH1

    End Sub

    ''' <summary>
    ''' Closes without writing anything back. Checkbox changes made since the last Set press never
    ''' reach the text boxes.
    ''' </summary>
    Private Sub Cancel_playlist_Click(sender As Object, e As EventArgs) Handles Cancel_playlist.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Brings the form in line with the current slot. It first marks which slot is being edited by
    ''' colour, then rebuilds every checkbox from that slot's saved text.
    ''' </summary>
    Public Sub Load_Demo_Playlist()

        Dim strSelected_CH0, strSelected_CH1 As String

        Dim i As Integer

        ' Resets all seven slots, 0 to 6, to the neutral colour first, so only the current slot
        ' stays highlighted. This assumes both text box arrays hold at least seven entries.
        For i = 0 To 6
            SoundROMUpdateTool.ArrTextBox_playlist_CH0(i).BackColor = System.Drawing.Color.WhiteSmoke
            SoundROMUpdateTool.ArrTextBox_playlist_CH1(i).BackColor = System.Drawing.Color.WhiteSmoke
        Next i

        SoundROMUpdateTool.ArrTextBox_playlist_CH0(demo_number).BackColor = System.Drawing.Color.LightBlue
        SoundROMUpdateTool.ArrTextBox_playlist_CH1(demo_number).BackColor = System.Drawing.Color.LightBlue

        'chデータをすべて削除して、コンボボックスの文字列を分解してデータを表示

        strSelected_CH0 = "/" & SoundROMUpdateTool.ArrTextBox_playlist_CH0(demo_number).Text & "/"
        ' Wrapping the text in slashes lets each number match as a whole token, including the
        ' first and last. For example, "1/12/" becomes "/1/12//". Searching "/1/" then finds item
        ' 1, while "/2/" does not match inside "12". The doubled slash at the end matches nothing.
        strSelected_CH1 = "/" & SoundROMUpdateTool.ArrTextBox_playlist_CH1(demo_number).Text & "/"

        Dim strsrch As String
        For i = 1 To 50

            ' ToString() gives the same unpadded digits that the Set handlers write. An entry
            ' typed with a leading zero, such as "05", would not match and would leave box 5
            ' unchecked.
            strsrch = "/" & i.ToString() & "/"

            ' Every box is set to either checked or unchecked, never left as it was. Ticks left
            ' over from a previously shown slot are therefore cleared.
            If strSelected_CH0.IndexOf(strsrch) >= 0 Then
                CheckBox_playlist_CH0(i).Checked = True

            Else
                CheckBox_playlist_CH0(i).Checked = False
            End If

            If strSelected_CH1.IndexOf(strsrch) >= 0 Then
                CheckBox_playlist_CH1(i).Checked = True

            Else
                CheckBox_playlist_CH1(i).Checked = False
            End If

        Next i

    End Sub

    ''' <summary>
    ''' The ten range buttons per channel only change checkbox state on this form. Nothing reaches
    ''' the text boxes until the matching Set button is pressed. Each button touches exactly its ten
    ''' items and leaves the others as they are.
    ''' </summary>
    Private Sub Set_CH0_01_10_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_01_10_CH0.Click
        '01-10チェックボックスをチェック
        Dim i As Integer
        For i = 1 To 10
            CheckBox_playlist_CH0(i).Checked = True
        Next i
    End Sub

    ''' <summary>
    ''' Clears only items 1 to 10 of CH0. Ticks on items 11 to 50 stay in place, so a range can be
    ''' removed from a larger selection.
    ''' </summary>
    Private Sub Clear_CH0_01_10_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_01_10_CH0.Click
        '01-10チェックボックスのチェックを外す
        Dim i As Integer
        For i = 1 To 10
            CheckBox_playlist_CH0(i).Checked = False
        Next i
    End Sub

    ''' <summary>
    ''' Checks items 11 to 20 of CH0, adding to whatever else is already ticked.
    ''' </summary>
    Private Sub Set_CH0_11_20_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_11_20_CH0.Click
        '11-20チェックボックスをチェック
        Dim i As Integer
        For i = 11 To 20
            CheckBox_playlist_CH0(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH0_11_20_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_11_20_CH0.Click
        '11-20チェックボックスのチェックを外す
        Dim i As Integer
        For i = 11 To 20
            CheckBox_playlist_CH0(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH0_21_30_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_21_30_CH0.Click
        '21-30チェックボックスをチェック
        Dim i As Integer
        For i = 21 To 30
            CheckBox_playlist_CH0(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH0_21_30_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_21_30_CH0.Click
        '21-30チェックボックスのチェックを外す
        Dim i As Integer
        For i = 21 To 30
            CheckBox_playlist_CH0(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH0_31_40_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_31_40_CH0.Click
        '31-40チェックボックスをチェック
        Dim i As Integer
        For i = 31 To 40
            CheckBox_playlist_CH0(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH0_31_40_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_31_40_CH0.Click
        '31-40チェックボックスのチェックを外す
        Dim i As Integer
        For i = 31 To 40
            CheckBox_playlist_CH0(i).Checked = False
        Next i
    End Sub

    ''' <summary>
    ''' The last CH0 range reaches item 50, the highest index the arrays hold.
    ''' </summary>
    Private Sub Set_CH0_41_50_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_41_50_CH0.Click
        '41-50チェックボックスをチェック
        Dim i As Integer
        For i = 41 To 50
            CheckBox_playlist_CH0(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH0_41_50_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_41_50_CH0.Click
        '41-50チェックボックスのチェックを外す
        Dim i As Integer
        For i = 41 To 50
            CheckBox_playlist_CH0(i).Checked = False
        Next i
    End Sub

    ''' <summary>
    ''' The CH1 range handlers work like the CH0 ones but act on CheckBox_playlist_CH1. Changing one
    ''' channel's ranges never alters the other channel's boxes.
    ''' </summary>
    Private Sub Set_CH1_01_10_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_01_10_CH1.Click
        '01-10チェックボックスをチェック
        Dim i As Integer
        For i = 1 To 10
            CheckBox_playlist_CH1(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH1_01_10_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_01_10_CH1.Click
        '01-10チェックボックスのチェックを外す
        Dim i As Integer
        For i = 1 To 10
            CheckBox_playlist_CH1(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH1_11_20_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_11_20_CH1.Click
        '11-20チェックボックスをチェック
        Dim i As Integer
        For i = 11 To 20
            CheckBox_playlist_CH1(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH1_11_20_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_11_20_CH1.Click
        '11-20チェックボックスのチェックを外す
        Dim i As Integer
        For i = 11 To 20
            CheckBox_playlist_CH1(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH1_21_30_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_21_30_CH1.Click
        '21-30チェックボックスをチェック
        Dim i As Integer
        For i = 21 To 30
            CheckBox_playlist_CH1(i).Checked = True
        Next i
    End Sub

    ''' <summary>
    ''' Clears items 21 to 30 of CH1 only. Pressing Set afterwards drops those numbers from the
    ''' saved string.
    ''' </summary>
    Private Sub Clear_CH1_21_30_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_21_30_CH1.Click
        '21-30チェックボックスのチェックを外す
        Dim i As Integer
        For i = 21 To 30
            CheckBox_playlist_CH1(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH1_31_40_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_31_40_CH1.Click
        '31-40チェックボックスをチェック
        Dim i As Integer
        For i = 31 To 40
            CheckBox_playlist_CH1(i).Checked = True
        Next i
    End Sub

    Private Sub Clear_CH1_31_40_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_31_40_CH1.Click
        '31-40チェックボックスのチェックを外す
        Dim i As Integer
        For i = 31 To 40
            CheckBox_playlist_CH1(i).Checked = False
        Next i
    End Sub

    Private Sub Set_CH1_41_50_Click(sender As Object, e As EventArgs) Handles Button_SetPlaylist_41_50_CH1.Click
        '41-50チェックボックスをチェック
        Dim i As Integer
        For i = 41 To 50
            CheckBox_playlist_CH1(i).Checked = True
        Next i
    End Sub

    ''' <summary>
    ''' Clears items 41 to 50 of CH1. Together with the other four clear buttons, this can empty the
    ''' channel, and pressing Set then writes an empty string.
    ''' </summary>
    Private Sub Clear_CH1_41_50_Click(sender As Object, e As EventArgs) Handles Button_ClearPlaylist_41_50_CH1.Click
        '41-50チェックボックスのチェックを外す
        Dim i As Integer
        For i = 41 To 50
            CheckBox_playlist_CH1(i).Checked = False
        Next i
    End Sub

End Class
