' Prepares a read/compare of one demo slot: Set_ReadOut checks that the slot's combo box text
' equals the path last saved for that slot in the Shift_JIS config file, then fills the ReadOut
' form from the slot's project arrays and the given size and path, and shows it.
Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    Public Sub Set_ReadOut(demo_number As String, SoundROM_size As String, SoundROM_path As String)
        Dim set_last_soundROM, getSelected_soundROM As String
        getSelected_soundROM = ""

        set_last_soundROM = ArrComboBox_path(demo_number).Text
        ' The whole config file is decoded as Shift_JIS, so that its saved paths can be compared
        ' with the combo box text.
        Dim lines() As String = System.IO.File.ReadAllLines(configfile, System.Text.Encoding.GetEncoding("shift_jis"))
        For Each line As String In lines
            If (line.IndexOf("Demo" & demo_number) >= 0) Then
                ' The path is the text after the slot's Project_Description, and the last line
                ' containing "DemoN" wins. If no line matches, getSelected_soundROM stays empty.
                getSelected_soundROM = line.Substring(Project_Description(demo_number).Length)
            End If
        Next
        ' A mismatch means the selection differs from what is saved, for example a newly picked
        ' file whose path is not yet in the config.
        If (set_last_soundROM <> getSelected_soundROM) Then
            MessageBox.Show("Please save before read/compare.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' An empty or "-----" selection means there is no SoundROM to read, so only a warning is
        ' shown.
        If (ArrComboBox_path(demo_number).Text = "") Then
            MessageBox.Show("Please write SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf (ArrComboBox_path(demo_number).Text = "-----") Then
            MessageBox.Show("Please write SoundROM at first.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ReadOut.DemoNumber.Text = ProjectName(demo_number)
            ReadOut.StartAddress.Text = Project_Address(demo_number)
            ReadOut.SoundROMSize.Text = SoundROM_size
            ' When the selection is the slot's preset name, the preset's path is shown instead of
            ' SoundROM_path.
            ReadOut.OriginalPath.Text = If(set_last_soundROM = PresetSoundRomName(demo_number), PresetSoundRomPath(demo_number), SoundROM_path)
            ' This is relative to the working directory, so demo_number "3" gives
            ' .\ReadOut\SoundROM3.bin.
            ReadOut.StorePath.Text = ".\ReadOut\SoundROM" & demo_number & ".bin"
            ' Both check fields are set back to white each time the form is opened.
            ReadOut.Size_check.BackColor = Color.White
            ReadOut.Data_check.BackColor = Color.White

            ReadOut.Show()
        End If
    End Sub


End Class
