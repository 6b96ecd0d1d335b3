' Two routines set TopMost to True, one named for loading and one for deactivation, so the splash
' form is meant to stay above other windows.
Imports DevExpress.XtraEditors
Imports BradeLor.VALDETIA.Registry
Imports Microsoft.Win32

Public Class ProgressSplash

    Private Sub FormSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.TopMost = True
    End Sub

    Private Sub FormSplash_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.TopMost = True
    End Sub

End Class
