''' <summary>
''' Declares a class that handles btn_create's Click event with an empty body, so clicking it runs
''' no code.
''' </summary>
Public Class frm_add
    Private Sub btn_create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_create.Click

    End Sub
End Class
