Namespace My

    Partial Friend Class MyApplication

        ' The main window is the SoundROMUpdateTool default instance; closing it ends the program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SoundROM_Uodate_Tool_rev001.SoundROMUpdateTool
        End Sub

    End Class

End Namespace
