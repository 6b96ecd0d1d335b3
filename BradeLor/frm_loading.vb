''' <summary>
''' A short wait window: the loading frames turn beside a caption for the given time.
''' </summary>
Public Class frm_loading
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents Timer1 As New Timer With {.Interval = 80}
    Private ReadOnly PictureBox1 As New PictureBox With {.Location = New Point(12, 12), .Size = New Size(32, 32), .SizeMode = PictureBoxSizeMode.Zoom}
    Private ReadOnly label_caption As New Label With {.Location = New Point(56, 20), .AutoSize = True}
    Private frame As Integer
    Private closeAt As Date

    Public Shared Sub DisplayLoading(ByVal Milliseconds As Integer, ByVal Caption As String)
        Using loading As New frm_loading
            loading.label_caption.Text = Caption
            loading.closeAt = Now.AddMilliseconds(Milliseconds)
            loading.ShowDialog()
        End Using
    End Sub

    Public Sub New()
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(260, 56)
        Me.Controls.Add(PictureBox1)
        Me.Controls.Add(label_caption)
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        PictureBox1.Image = CType(My.Resources.Resources.ResourceManager.GetObject("Loading_" & frame), Image)
        frame = (frame + 1) Mod 12
        If Now >= closeAt Then Me.Close()
    End Sub

    Private Sub frm_loading_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Dispose()
    End Sub

End Class
