' This form runs an external batch script that dumps a sound ROM to a file, then checks that file
' byte by byte against a reference file. The read handler validates the size and start address and
' starts run_dump.bat without waiting for it to finish. The compare handler first checks that both
' files exist, then calls BinComp. BinComp sets the size label itself and returns the content
' match, which the handler shows in the data label.
Imports System.IO

Public Class ReadOut

    Private Sub ReadExe_Click(sender As Object, e As EventArgs) Handles ReadExe.Click

        Dim sROMsize_reserve As Integer
        ' Commas are stripped first, so "1,048,576" becomes 1048576; blank or non-numeric text
        ' gets a warning and nothing is read.
        If Not IsNumeric(Replace(SoundROMSize.Text, ",", "")) Then
            MessageBox.Show("Invalid SoundROM Size: " + SoundROMSize.Text,
                        "Warning",
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        sROMsize_reserve = CInt(Replace(SoundROMSize.Text, ",", ""))
        Dim argument As String
        ' The store path is quoted, so a path with a space stays one argument.
        argument = String.Format("""{0}"" {1} {2}", StorePath.Text, StartAddress.Text, sROMsize_reserve)

        ' The start address is passed unquoted to a batch file, so characters that the command
        ' shell treats as special are refused.
        If StartAddress.Text.IndexOfAny("&|<>^""%".ToCharArray()) >= 0 Then
            MessageBox.Show("Invalid Start Address: " + StartAddress.Text,
                        "Warning",
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The relative script path resolves against the process's current directory, not the
        ' executable's folder.
        Diagnostics.Process.Start(".\tools\run_dump.bat", argument)


    End Sub

    Private Sub CompareExe_Click(sender As Object, e As EventArgs) Handles CompareExe.Click

        If Not System.IO.File.Exists(StorePath.Text) Then
            MessageBox.Show("Not exist ReadOut: " + StorePath.Text,
                        "Warning",
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf Not System.IO.File.Exists(OriginalPath.Text) Then
            MessageBox.Show("Not exist PATH: " + OriginalPath.Text,
                        "Warning",
                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Besides returning the content match, BinComp also updates Size_check.
            If BinComp(StorePath.Text, OriginalPath.Text) Then
                Data_check.BackColor = Color.LightCyan
                Data_check.Text = "Same DATA"
            Else
                Data_check.BackColor = Color.LightPink
                Data_check.Text = "Wrong DATA"
            End If
        End If

    End Sub

    Private Function BinComp(ByVal f1 As String, ByVal f2 As String)

        Dim fi1 As New System.IO.FileInfo(f1)
        Dim fi2 As New System.IO.FileInfo(f2)

        ' A size mismatch does not stop the comparison; the byte loop below still returns False
        ' once the shorter file runs out.
        If fi1.Length <> fi2.Length Then
            Size_check.BackColor = Color.LightPink
            Size_check.Text = "Wrong SIZE"
        Else
            Size_check.BackColor = Color.LightCyan
            Size_check.Text = "Same SIZE"
        End If

        Dim s1 As IO.Stream = Nothing
        Dim s2 As IO.Stream = Nothing

        Try
            s1 = IO.File.Open(f1, IO.FileMode.Open, IO.FileAccess.Read)
            s2 = IO.File.Open(f2, IO.FileMode.Open, IO.FileAccess.Read)

            Dim b1 As Integer = -1
            Dim b2 As Integer = -1

            ' ReadByte gives -1 at end of file, so "AB" against "ABC" fails on the third read (-1
            ' against 67), while equal files leave the loop when both reach -1 together.
            Do
                b1 = s1.ReadByte()
                b2 = s2.ReadByte()

                If b1 <> b2 Then
                    Return False
                End If
            Loop While b1 <> -1 AndAlso b1 = b2

        Catch ex As Exception

            Throw ex

        Finally

            ' Finally also runs after the early Return False, so both streams are closed on every
            ' path.
            If s1 IsNot Nothing Then s1.Close()
            If s2 IsNot Nothing Then s2.Close()
        End Try

        Return True
    End Function

    Private Sub Cancel_readout_Click(sender As Object, e As EventArgs) Handles Cancel_readout.Click
        Close()
    End Sub
End Class
