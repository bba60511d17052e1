Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window is the SoundROMUpdateTool default instance, which the other windows
        ''' read through My.Forms.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SoundROM_Uodate_Tool_rev001.SoundROMUpdateTool
        End Sub
    End Class
End Namespace
