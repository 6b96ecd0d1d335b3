''' <summary>
''' The details of the selected entry, as MainForm fills them in: its icon and name, its command,
''' and the banner of where it lives.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class EditEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ᝧ As System.Windows.Forms.PictureBox
    Friend WithEvents pt As System.Windows.Forms.Label
    Friend WithEvents ឳ As System.Windows.Forms.Label
    Friend WithEvents ps As System.Windows.Forms.PictureBox
    Friend WithEvents ᙑ As System.Windows.Forms.Label
    Friend WithEvents ᙗ As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ᝧ = New System.Windows.Forms.PictureBox
        Me.pt = New System.Windows.Forms.Label
        Me.ឳ = New System.Windows.Forms.Label
        Me.ps = New System.Windows.Forms.PictureBox
        Me.ᙑ = New System.Windows.Forms.Label
        Me.ᙗ = New System.Windows.Forms.Label
        Me.OkButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.ᝧ.Location = New System.Drawing.Point(12, 12)
        Me.ᝧ.Name = "ᝧ"
        Me.ᝧ.Size = New System.Drawing.Size(32, 32)
        Me.ᝧ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pt.Location = New System.Drawing.Point(52, 12)
        Me.pt.Name = "pt"
        Me.pt.Size = New System.Drawing.Size(320, 20)
        Me.ឳ.Location = New System.Drawing.Point(52, 36)
        Me.ឳ.Name = "ឳ"
        Me.ឳ.Size = New System.Drawing.Size(320, 48)
        Me.ps.Location = New System.Drawing.Point(12, 92)
        Me.ps.Name = "ps"
        Me.ps.Size = New System.Drawing.Size(32, 32)
        Me.ᙑ.Location = New System.Drawing.Point(52, 92)
        Me.ᙑ.Name = "ᙑ"
        Me.ᙑ.Size = New System.Drawing.Size(320, 20)
        Me.ᙗ.Location = New System.Drawing.Point(52, 114)
        Me.ᙗ.Name = "ᙗ"
        Me.ᙗ.Size = New System.Drawing.Size(320, 20)
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(297, 144)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 23)
        Me.OkButton.Text = "OK"
        Me.AcceptButton = Me.OkButton
        Me.CancelButton = Me.OkButton
        Me.ClientSize = New System.Drawing.Size(384, 179)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ᝧ, Me.pt, Me.ឳ, Me.ps, Me.ᙑ, Me.ᙗ, Me.OkButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditEntryForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Entry Details"
        Me.ResumeLayout(False)
    End Sub

End Class
