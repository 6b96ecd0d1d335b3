Imports BradeLor.VALDETIA

Public Class SplashForm
    ''' <summary>
    ''' Each time the form becomes visible or hidden, it is pinned above other windows again.
    ''' </summary>
    Private Sub SplashForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Me.TopMost = True
    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TopMost = True
        ' Shows the logo by loading a file from the application folder into the browser control.
        Browser.Navigate(Functions.AppPath() & CipherStrings.LogoPath)
    End Sub
End Class
