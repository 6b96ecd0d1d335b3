Namespace My

    ' The hub starts with its main window, start.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.melmenix.start
        End Sub
    End Class

End Namespace
