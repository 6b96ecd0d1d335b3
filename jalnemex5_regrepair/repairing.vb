' A small form that shows the deep-clean image when it loads. On every activation it rereads the
' AlwaysonTop value under Main, default 0, to set TopMost.
Imports BradeLor
Public Class repairing

    Private Sub jumping_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.TopMost = DDX.Registry.RegIntegerRead("Main", "AlwaysonTop", 0L) <> 0L
    End Sub

    Private Sub jumping_Load(sender As Object, e As EventArgs) Handles Me.Load
        PictureBox1.Image = DDX.Common.GetFileImage("res_32x32_deepclean.png")
        Me.TopMost = DDX.Registry.RegIntegerRead("Main", "AlwaysonTop", 0L) <> 0L
    End Sub

End Class
