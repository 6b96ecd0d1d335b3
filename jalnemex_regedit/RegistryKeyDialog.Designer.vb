<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistryKeyDialog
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
        Me.ButtonPanel = New DevExpress.XtraEditors.PanelControl
        Me.KeyPathEdit = New DevExpress.XtraEditors.TextEdit
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.IconPictureBox = New System.Windows.Forms.PictureBox
        Me.MessageLabel = New DevExpress.XtraEditors.LabelControl
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        CType(Me.KeyPathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ButtonPanel.Controls.Add(Me.KeyPathEdit)
        Me.ButtonPanel.Controls.Add(Me.OkButton)
        Me.ButtonPanel.Controls.Add(Me.CancelButton)
        Me.ButtonPanel.Controls.Add(Me.IconPictureBox)
        Me.ButtonPanel.Controls.Add(Me.MessageLabel)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel.LookAndFeel.SkinName = "DevExpress Style"
        Me.ButtonPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ButtonPanel.Name = "PanelControl1"
        Me.ButtonPanel.Size = New System.Drawing.Size(482, 93)
        Me.ButtonPanel.TabIndex = 1
        '
        'KeyPathEdit
        '
        Me.KeyPathEdit.Location = New System.Drawing.Point(52, 39)
        Me.KeyPathEdit.Name = "TextEdit1"
        Me.KeyPathEdit.Properties.LookAndFeel.SkinName = "Money Twins"
        Me.KeyPathEdit.Size = New System.Drawing.Size(423, 20)
        Me.KeyPathEdit.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Image = Resources2.JumpToIcon16
        Me.OkButton.Location = New System.Drawing.Point(275, 65)
        Me.OkButton.LookAndFeel.SkinName = "Blue"
        Me.OkButton.Name = "SimpleButton1"
        Me.OkButton.Size = New System.Drawing.Size(85, 22)
        Me.OkButton.TabIndex = 6
        Me.OkButton.Text = "Open"
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(390, 65)
        Me.CancelButton.LookAndFeel.SkinName = "Blue"
        Me.CancelButton.Name = "SimpleButton2"
        Me.CancelButton.Size = New System.Drawing.Size(85, 22)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "Cancel"
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Image = Resources2.JumpToIcon32
        Me.IconPictureBox.Location = New System.Drawing.Point(5, 5)
        Me.IconPictureBox.Name = "PictureBox1"
        Me.IconPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.IconPictureBox.TabIndex = 2
        Me.IconPictureBox.TabStop = False
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(49, 9)
        Me.MessageLabel.Name = "LabelControl1"
        Me.MessageLabel.Size = New System.Drawing.Size(216, 13)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.Text = "Type the path of the registry key you want to open."
        '
        'RegistryKeyDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 93)
        Me.Controls.Add(Me.ButtonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "OpenKeyForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Open Key"
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ButtonPanel.PerformLayout()
        CType(Me.KeyPathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents KeyPathEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MessageLabel As DevExpress.XtraEditors.LabelControl
End Class
