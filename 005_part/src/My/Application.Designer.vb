Namespace My

    ' DiskDefrag starts with its main window, MainForm.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainForm.Instance
        End Sub
    End Class

End Namespace
