Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            ' Visual styles, as Windows Forms programs start: the details list draws its category groups with them.
            Me.EnableVisualStyles = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.jalnemex_recoverycenter.backup
        End Sub

    End Class

End Namespace
