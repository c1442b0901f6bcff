Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LFsim.LFsim
        End Sub
    End Class
End Namespace
