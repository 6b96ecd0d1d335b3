''' <summary>
''' Sets the form's icon from a file's image on load, sets TopMost from registry integers both on
''' load and on every activation, and hands the Pages button click to the default PagesForm
''' instance.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Any nonzero stored value keeps the form on top; zero lets other windows cover it.
        Me.TopMost = (BradeLor.VALDETIA.Registry.RegIntegerRead(Resources2.ᙣᙂ, Resources2.ᙥᙂ, 0L) <> 0L)
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = BradeLor.VALDETIA.Common.ReturnIcon(BradeLor.VALDETIA.Common.GetFileImage(Resources2.ᙧᙂ))
        Me.TopMost = (BradeLor.VALDETIA.Registry.RegIntegerRead(Resources2.ᙩᙂ, Resources2.ᙫᙂ, 0L) <> 0L)
    End Sub

    Private Sub PagesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagesButton.Click
        My.Forms.PagesForm.ᣩ()
    End Sub

End Class
