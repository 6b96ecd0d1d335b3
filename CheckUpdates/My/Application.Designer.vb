Namespace My

    ' CheckUpdates starts with its only window, UpdateForm.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UpdateForm
        End Sub
    End Class

End Namespace
