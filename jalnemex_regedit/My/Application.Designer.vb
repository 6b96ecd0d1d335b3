Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.jalnemex_regedit.MainForm
        End Sub
    End Class
End Namespace
