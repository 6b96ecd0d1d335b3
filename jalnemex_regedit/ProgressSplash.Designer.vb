<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.ContentPanel = New DevExpress.XtraEditors.PanelControl
        Me.StatusLabel = New DevExpress.XtraEditors.LabelControl
        Me.ProgressBar = New DevExpress.XtraEditors.MarqueeProgressBarControl
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = Resources2.JumpToIcon32
        Me.LogoPictureBox.Location = New System.Drawing.Point(5, 5)
        Me.LogoPictureBox.Name = "PictureBox1"
        Me.LogoPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.LogoPictureBox.TabIndex = 3
        Me.LogoPictureBox.TabStop = False
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.StatusLabel)
        Me.ContentPanel.Controls.Add(Me.ProgressBar)
        Me.ContentPanel.Controls.Add(Me.LogoPictureBox)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.Name = "PanelControl1"
        Me.ContentPanel.Size = New System.Drawing.Size(251, 70)
        Me.ContentPanel.TabIndex = 4
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(43, 8)
        Me.StatusLabel.Name = "LabelControl1"
        Me.StatusLabel.Size = New System.Drawing.Size(108, 26)
        Me.StatusLabel.TabIndex = 5
        Me.StatusLabel.Text = "Registry Editor"
        '
        'ProgressBar
        '
        Me.ProgressBar.EditValue = 0
        Me.ProgressBar.Location = New System.Drawing.Point(5, 43)
        Me.ProgressBar.Name = "MarqueeProgressBarControl1"
        Me.ProgressBar.Properties.LookAndFeel.SkinName = "Blue"
        Me.ProgressBar.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.ProgressBar.Size = New System.Drawing.Size(241, 17)
        Me.ProgressBar.TabIndex = 4
        '
        'ProgressSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 70)
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Registry Editor 6.0.302 Beta"
        Me.TopMost = True
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ContentPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
End Class
