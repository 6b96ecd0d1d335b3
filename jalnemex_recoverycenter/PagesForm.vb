''' <summary>
''' The form MainForm's PagesButton opens through a member known only by a hidden name. Declared so
''' that the call builds; what that member shows is not in the repo, so it does nothing.
''' </summary>
Public Class PagesForm
    Inherits System.Windows.Forms.Form

    Friend Sub ᣩ()
    End Sub

End Class
