Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.jalnemex5_regrepair.frm_scanner
        End Sub

    End Class

End Namespace
