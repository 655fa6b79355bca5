' Lets the user view and change playback settings that are stored as KEY,value lines in a
' playlist.txt file. These settings are the stop, pause and mute modes and the repeat count for
' two channels, plus a speed. On load the form fills its combo boxes with fixed choices. If
' playlist.txt exists in the folder that SoundROMUpdateTool.CustomFolderPath gives for
' demo_number_para, the form then turns the stored values into display text through the
' value2description functions. Saving works in the other direction: the description2value
' functions turn the combo text back into values, these replace the matching lines, and all other
' lines are copied unchanged.
Imports System.Text

Public Class parameter
    Dim playlist_Stop(2) As String
    Dim playlist_Pause(2) As String
    Dim playlist_Mute(2) As String
    Dim playlist_Repeat(2) As String
    Dim playlist_Speed As String
    ''' <summary>
    ''' VB array bounds are upper indexes, so each of these holds 20 slots; Load fills slots 0 to 18
    ''' and slot 19 stays Nothing.
    ''' </summary>
    Dim repeat_description(19) As String
    Dim repeat_value(19) As String
    ''' <summary>
    ''' Load fills slots 0 to 10 of the twelve, and the speed lookups loop only to 10, so the empty
    ''' last slot is never compared.
    ''' </summary>
    Dim speed_description(11) As String
    Dim speed_value(11) As String
    ''' <summary>
    ''' Load and save both use this to locate the folder, so callers must set it before the form
    ''' loads.
    ''' </summary>
    Public demo_number_para As String

    Private Sub parameter_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '1. Setting for Stop Mode
        Dim item0_StopMode As String = "Immediately"
        Dim item1_StopMode As String = "After Current Phrase"
        With Combobox_SelectStopMode_CH0
            .Items.Add(item0_StopMode)
            .Items.Add(item1_StopMode)
        End With
        With Combobox_SelectStopMode_CH1
            .Items.Add(item0_StopMode)
            .Items.Add(item1_StopMode)
        End With

        '2. Setting for Pause Mode
        Dim item0_PauseMode As String = "Immediately"
        Dim item1_PauseMode As String = "After Current Phrase"
        With Combobox_SelectPauseMode_CH0
            .Items.Add(item0_PauseMode)
            .Items.Add(item1_PauseMode)
        End With
        With Combobox_SelectPauseMode_CH1
            .Items.Add(item0_PauseMode)
            .Items.Add(item1_PauseMode)
        End With

        '3. Setting for Mute Mode
        Dim item0_MuteMode As String = "Immediately"
        Dim item1_MuteMode As String = "After Current Phrase"
        With Combobox_SelectMuteMode_CH0
            .Items.Add(item0_MuteMode)
            .Items.Add(item1_MuteMode)
        End With
        With Combobox_SelectMuteMode_CH1
            .Items.Add(item0_MuteMode)
            .Items.Add(item1_MuteMode)
        End With

        '4. Setting for Repeat times
        repeat_description(0) = "1"
        repeat_description(1) = "2"
        repeat_description(2) = "3"
        repeat_description(3) = "4"
        repeat_description(4) = "5"
        repeat_description(5) = "6"
        repeat_description(6) = "7"
        repeat_description(7) = "8"
        repeat_description(8) = "9"
        repeat_description(9) = "10"
        repeat_description(10) = "20"
        repeat_description(11) = "30"
        repeat_description(12) = "40"
        repeat_description(13) = "50"
        repeat_description(14) = "100"
        repeat_description(15) = "150"
        repeat_description(16) = "200"
        repeat_description(17) = "254"
        repeat_description(18) = "forever"

        ' The last two are hex forms; repeat_value2description maps "0xFE" back to "254" and
        ' "0xFF" to "forever".
        repeat_value(0) = "1"
        repeat_value(1) = "2"
        repeat_value(2) = "3"
        repeat_value(3) = "4"
        repeat_value(4) = "5"
        repeat_value(5) = "6"
        repeat_value(6) = "7"
        repeat_value(7) = "8"
        repeat_value(8) = "9"
        repeat_value(9) = "10"
        repeat_value(10) = "20"
        repeat_value(11) = "30"
        repeat_value(12) = "40"
        repeat_value(13) = "50"
        repeat_value(14) = "100"
        repeat_value(15) = "150"
        repeat_value(16) = "200"
        repeat_value(17) = "0xFE"
        repeat_value(18) = "0xFF"

        ' The bound of 18 covers only the filled slots, so the Nothing in slot 19 is never added.
        For i As Integer = 0 To 18
            Combobox_SelectRepeat_CH0.Items.Add(repeat_description(i))
        Next

        For i As Integer = 0 To 18
            Combobox_SelectRepeat_CH1.Items.Add(repeat_description(i))
        Next

        '5. Setting for speed
        speed_description(0) = " 75%(Slow)"
        speed_description(1) = " 80%"
        speed_description(2) = " 85%"
        speed_description(3) = " 90%"
        speed_description(4) = " 95%"
        speed_description(5) = "100%"
        speed_description(6) = "105%"
        speed_description(7) = "110%"
        speed_description(8) = "115%"
        speed_description(9) = "120%"
        speed_description(10) = "125%(Fast)"

        speed_value(0) = "75"
        speed_value(1) = "80"
        speed_value(2) = "85"
        speed_value(3) = "90"
        speed_value(4) = "95"
        speed_value(5) = "100"
        speed_value(6) = "105"
        speed_value(7) = "110"
        speed_value(8) = "115"
        speed_value(9) = "120"
        speed_value(10) = "125"

        ' Only channel 0 has a speed box, which matches the single SPEED key read below.
        For i As Integer = 0 To 10
            Combobox_SelectSpeed_CH0.Items.Add(speed_description(i))
        Next

        ' Only the presence of playlist.txt is checked, but the scan reads every .txt file under
        ' the folder, subfolders included. A key found in a later file overwrites the box set from
        ' an earlier one.
        If System.IO.File.Exists(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt") = True Then

            Dim dirPath As String() = System.IO.Directory.GetFiles(SoundROMUpdateTool.CustomFolderPath(demo_number_para), "*.txt", System.IO.SearchOption.AllDirectories)
            For Each filepath As String In dirPath
                Dim file_data As String() = System.IO.File.ReadAllLines(filepath)
                For Each LineData As String In file_data

                    ' Select and show the data of Stop mode
                    If LineData.IndexOf("STOP_TYPE_CH0") >= 0 Then
                        Combobox_SelectStopMode_CH0.Text = mode_value2description(LineData.Substring(14))
                    ElseIf LineData.IndexOf("STOP_TYPE_CH1") >= 0 Then
                        Combobox_SelectStopMode_CH1.Text = mode_value2description(LineData.Substring(14))

                        ' Select and show the data of Pause mode
                    ElseIf LineData.IndexOf("PAUSE_TYPE_CH0") >= 0 Then
                        Combobox_SelectPauseMode_CH0.Text = mode_value2description(LineData.Substring(15))
                    ElseIf LineData.IndexOf("PAUSE_TYPE_CH1") >= 0 Then
                        Combobox_SelectPauseMode_CH1.Text = mode_value2description(LineData.Substring(15))

                        ' Select and show the data of Mute mode
                    ElseIf LineData.IndexOf("MUTE_TYPE_CH0") >= 0 Then
                        Combobox_SelectMuteMode_CH0.Text = mode_value2description(LineData.Substring(14))
                    ElseIf LineData.IndexOf("MUTE_TYPE_CH1") >= 0 Then
                        Combobox_SelectMuteMode_CH1.Text = mode_value2description(LineData.Substring(14))

                        ' Select and show the data of Repeat times
                    ElseIf LineData.IndexOf("REPEAT_CH0") >= 0 Then
                        Combobox_SelectRepeat_CH0.Text = repeat_value2description(LineData.Substring(11))
                    ElseIf LineData.IndexOf("REPEAT_CH1") >= 0 Then
                        Combobox_SelectRepeat_CH1.Text = repeat_value2description(LineData.Substring(11))

                        ' Select and show the data of Demo Speed
                    ElseIf LineData.IndexOf("SPEED") >= 0 Then
                        Combobox_SelectSpeed_CH0.Text = speed_value2description(LineData.Substring(6))
                    End If

                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Any other text, including "", returns "", which leaves the combo showing empty text.
    ''' </summary>
    Function mode_value2description(ByVal mode As String) As String

        Dim description As String = ""

        Select Case mode
            Case "0" : description = "Immediately"
            Case "1" : description = "After Current Phrase"
        End Select

        Return description

    End Function


    ''' <summary>
    ''' This is an exact, case-sensitive match; any other combo text returns "", so the saved line
    ''' ends with a bare comma.
    ''' </summary>
    Function mode_description2value(ByVal mode As String) As String

        Dim value As String = ""

        Select Case mode
            Case "Immediately" : value = "0"
            Case "After Current Phrase" : value = "1"
        End Select

        Return value

    End Function


    ''' <summary>
    ''' Text of a whole number from 0 to 254 is returned unchanged, e.g. "20" gives "20". Anything
    ''' else, such as "300", "2.5" or "", falls back to "1". The comparison with i is textual.
    ''' </summary>
    Function repeat_description2value(ByVal repeat_description_in As String) As String

        ' The Integer 1 converts implicitly to the String "1", which is the fallback.
        Dim repeat_value_out As String = 1

        If repeat_description_in = "forever" Then
            repeat_value_out = "0xFF"
        Else

            For i As Integer = 0 To 254
                If repeat_description_in = CStr(i) Then
                    repeat_value_out = repeat_description_in
                End If
            Next
        End If

        Return repeat_value_out

    End Function

    ''' <summary>
    ''' Accepts "0xFF" for forever, a decimal 0 to 254, or 0x followed by two uppercase hex digits.
    ''' For example, "0x14" matches i = 20 and gives "20", while "0xFE" gives "254". Lowercase hex,
    ''' leading zeros such as "05", or anything out of range falls back to "1".
    ''' </summary>
    Function repeat_value2description(ByVal repeat_value_in As String) As String

        Dim repeat_description_out As String = "1"

        If repeat_value_in = "0xFF" Then
            repeat_description_out = "forever"
        Else

            For i As Integer = 0 To 254
                If repeat_value_in = CStr(i) Or repeat_value_in = "0x" & i.ToString("X2") Then
                    repeat_description_out = CStr(i)
                End If
            Next
        End If

        Return repeat_description_out

    End Function

    ''' <summary>
    ''' Needs the exact description text, padding included, so " 75%(Slow)" gives "75". With no
    ''' match, the result is "100", from the implicit conversion of 100.
    ''' </summary>
    Function speed_description2value(ByVal speed_description_in As String) As String

        Dim speed_value_out As String = 100

        For i As Integer = 0 To 10
            If speed_description_in = speed_description(i) Then
                speed_value_out = speed_value(i)
            End If
        Next

        Return speed_value_out

    End Function

    ''' <summary>
    ''' For example, "85" gives " 85%"; an unknown value falls back to "100%", the same text as slot
    ''' 5.
    ''' </summary>
    Function speed_value2description(ByVal speed_value_in As String) As String

        Dim speed_description_out As String = "100%"

        For i As Integer = 0 To 10
            If speed_value_in = speed_value(i) Then
                speed_description_out = speed_description(i)
            End If
        Next

        Return speed_description_out

    End Function

    ''' <summary>
    ''' Builds a rewritten copy in playlist1.txt and then swaps it in under the original name.
    ''' </summary>
    Private Sub Button_SaveSetting_Click(sender As Object, e As EventArgs) Handles Button_SaveSetting.Click

        If System.IO.File.Exists(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt") = True Then

            ' False overwrites any leftover playlist1.txt instead of appending to it; reading and
            ' writing both use Shift_JIS.
            Dim writer As New System.IO.StreamWriter(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist1.txt", False, Encoding.GetEncoding("shift_jis"))

            Dim file_data As String() = System.IO.File.ReadAllLines(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt", Encoding.GetEncoding("shift_jis"))
            For Each LineData As String In file_data

                '1. Write for Stop mode
                If LineData.IndexOf("STOP_TYPE_CH0,") >= 0 Then
                    writer.WriteLine("STOP_TYPE_CH0," & mode_description2value(Combobox_SelectStopMode_CH0.Text))

                ElseIf LineData.IndexOf("STOP_TYPE_CH1,") >= 0 Then
                    writer.WriteLine("STOP_TYPE_CH1," & mode_description2value(Combobox_SelectStopMode_CH1.Text))

                    ' 2. Write for Pause mode
                ElseIf LineData.IndexOf("PAUSE_TYPE_CH0,") >= 0 Then
                    writer.WriteLine("PAUSE_TYPE_CH0," & mode_description2value(Combobox_SelectPauseMode_CH0.Text))

                ElseIf LineData.IndexOf("PAUSE_TYPE_CH1,") >= 0 Then
                    writer.WriteLine("PAUSE_TYPE_CH1," & mode_description2value(Combobox_SelectPauseMode_CH1.Text))

                    ' 3. Write for Mute mode
                ElseIf LineData.IndexOf("MUTE_TYPE_CH0,") >= 0 Then
                    writer.WriteLine("MUTE_TYPE_CH0," & mode_description2value(Combobox_SelectMuteMode_CH0.Text))

                ElseIf LineData.IndexOf("MUTE_TYPE_CH1,") >= 0 Then
                    writer.WriteLine("MUTE_TYPE_CH1," & mode_description2value(Combobox_SelectMuteMode_CH1.Text))

                    ' 4. Write for Repeat times
                ElseIf LineData.IndexOf("REPEAT_CH0,") >= 0 Then
                    writer.WriteLine("REPEAT_CH0," & repeat_description2value(Combobox_SelectRepeat_CH0.Text))

                ElseIf LineData.IndexOf("REPEAT_CH1,") >= 0 Then
                    writer.WriteLine("REPEAT_CH1," & repeat_description2value(Combobox_SelectRepeat_CH1.Text))

                Else
                    ' Lines without a handled key, the SPEED line among them, are copied exactly
                    ' as read.
                    writer.WriteLine(LineData)
                End If

            Next

            ' File.Move throws if the target exists, so the old file has to be removed first.
            System.IO.File.Delete(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt")

            ' Closing flushes the buffered text and releases the handle, which the Move of
            ' playlist1.txt needs.
            writer.Close()

            System.IO.File.Move(SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist1.txt", SoundROMUpdateTool.CustomFolderPath(demo_number_para) & "\playlist.txt")

        End If

    End Sub

    ''' <summary>
    ''' Closes without writing, so any combo changes are discarded.
    ''' </summary>
    Private Sub Cancel_setting_Click(sender As Object, e As EventArgs) Handles Cancel_setting.Click
        Me.Close()
    End Sub
End Class
