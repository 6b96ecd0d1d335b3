Namespace My

    ' OneClick starts with its tray window, MainForm.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.MainForm
        End Sub
    End Class

End Namespace
