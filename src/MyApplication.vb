Namespace My
    ' The start: the default instance Form1, which the dialogs write to, is the main window.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.wave_program.Form1
        End Sub
    End Class
End Namespace
