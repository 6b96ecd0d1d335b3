Namespace My

    ' StartupMgr starts with its main window, MainForm.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainForm
        End Sub
    End Class

End Namespace
