Namespace My

    ' DiskDefrag starts with its main window, MainForm.
    Partial Friend Class MyApplication
        Public Sub New()
            ' Visual styles, as Windows Forms programs start: the summary list draws its groups with them.
            Me.EnableVisualStyles = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainForm.Instance
        End Sub
    End Class

End Namespace
