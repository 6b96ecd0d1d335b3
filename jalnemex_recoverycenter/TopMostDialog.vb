' Sets the dialog's always-on-top state from an integer setting when it loads and each time it is
' activated, and Cancel closes it.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports BradeLor.VALDETIA
Imports DevExpress.XtraEditors.Repository

Public Class TopMostDialog

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub


    Private Sub TopMostDialog_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Reading the setting again on every activation lets a change made while the dialog is
        ' open apply the next time it gains focus. Any nonzero value turns TopMost on.
        Me.TopMost = Registry.RegIntegerRead("SYSTEM\ALWAYS_ON_TOP", "TopMost", 0) <> 0
    End Sub
    Private Sub TopMostDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Applies the same check before the form is first shown.
        Me.TopMost = Registry.RegIntegerRead("SYSTEM\ALWAYS_ON_TOP", "TopMost", 0) <> 0

    End Sub
End Class
