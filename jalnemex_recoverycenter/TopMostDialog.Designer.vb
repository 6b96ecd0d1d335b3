<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopMostDialog
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl
        Me.InputEdit = New DevExpress.XtraEditors.TextEdit
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.IconBox = New System.Windows.Forms.PictureBox
        Me.MessageLabel = New DevExpress.XtraEditors.LabelControl
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.InputEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.InputEdit)
        Me.MainPanel.Controls.Add(Me.OkButton)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.IconBox)
        Me.MainPanel.Controls.Add(Me.MessageLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.LookAndFeel.SkinName = "Office 2003"
        Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MainPanel.Name = "panelControl1"
        Me.MainPanel.Size = New System.Drawing.Size(466, 125)
        Me.MainPanel.TabIndex = 2
        '
        'InputEdit
        '
        Me.InputEdit.Location = New System.Drawing.Point(58, 58)
        Me.InputEdit.Name = "input"
        Me.InputEdit.Properties.LookAndFeel.SkinName = "Office 2003"
        Me.InputEdit.Size = New System.Drawing.Size(404, 20)
        Me.InputEdit.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Image = My.Resources.Resources.res_16x16_sysrestore
        Me.OkButton.Location = New System.Drawing.Point(213, 93)
        Me.OkButton.LookAndFeel.SkinName = "Black"
        Me.OkButton.Name = "buttonOK"
        Me.OkButton.Size = New System.Drawing.Size(140, 22)
        Me.OkButton.TabIndex = 6
        Me.OkButton.Text = "Apply Filter"
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(371, 93)
        Me.CancelButton.LookAndFeel.SkinName = "Blue"
        Me.CancelButton.Name = "buttonCancel"
        Me.CancelButton.Size = New System.Drawing.Size(85, 22)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "Cancel"
        '
        'IconBox
        '
        Me.IconBox.Image = My.Resources.Resources.res_32x32_restore
        Me.IconBox.Location = New System.Drawing.Point(10, 11)
        Me.IconBox.Name = "pictureBox1"
        Me.IconBox.Size = New System.Drawing.Size(32, 32)
        Me.IconBox.TabIndex = 2
        Me.IconBox.TabStop = False
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(56, 15)
        Me.MessageLabel.Name = "message"
        Me.MessageLabel.Size = New System.Drawing.Size(400, 26)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.Text = "bla bla bla"
        '
        'TopMostDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 125)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FilterTheRecord"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Filter"
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.InputEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InputEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IconBox As System.Windows.Forms.PictureBox
    Friend WithEvents MessageLabel As DevExpress.XtraEditors.LabelControl
End Class
