<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextInputDialog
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
    Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
    Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
    Me.AbortButton = New DevExpress.XtraEditors.SimpleButton()
    Me.CaptionLabel = New DevExpress.XtraEditors.LabelControl()
    Me.TextPanel = New DevExpress.XtraEditors.PanelControl()
    Me.ContentTextBox = New System.Windows.Forms.TextBox()
    Me.InputPanel = New DevExpress.XtraEditors.PanelControl()
    Me.InputEdit = New DevExpress.XtraEditors.TextEdit()
    Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
    CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MainPanel.SuspendLayout()
    CType(Me.TextPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TextPanel.SuspendLayout()
    CType(Me.InputPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.InputPanel.SuspendLayout()
    CType(Me.InputEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'MainPanel
    '
    Me.MainPanel.Controls.Add(Me.OkButton)
    Me.MainPanel.Controls.Add(Me.AbortButton)
    Me.MainPanel.Controls.Add(Me.CaptionLabel)
    Me.MainPanel.Controls.Add(Me.TextPanel)
    Me.MainPanel.Controls.Add(Me.InputPanel)
    Me.MainPanel.Controls.Add(Me.TitleLabel)
    Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.MainPanel.Location = New System.Drawing.Point(0, 0)
    Me.MainPanel.LookAndFeel.SkinName = UiStrings.MainPanelSkinName
    Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
    Me.MainPanel.Name = UiStrings.MainPanelName
    Me.MainPanel.Size = New System.Drawing.Size(347, 256)
    Me.MainPanel.TabIndex = 2
    '
    'OkButton
    '
    Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.OkButton.Location = New System.Drawing.Point(123, 218)
    Me.OkButton.Name = UiStrings.OkButtonName
    Me.OkButton.Size = New System.Drawing.Size(97, 28)
    Me.OkButton.TabIndex = 5
    Me.OkButton.Text = UiStrings.OkButtonText
    '
    'AbortButton
    '
    Me.AbortButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.AbortButton.Location = New System.Drawing.Point(241, 218)
    Me.AbortButton.Name = UiStrings.AbortButtonName
    Me.AbortButton.Size = New System.Drawing.Size(97, 28)
    Me.AbortButton.TabIndex = 4
    Me.AbortButton.Text = UiStrings.AbortButtonText
    '
    'CaptionLabel
    '
    Me.CaptionLabel.Location = New System.Drawing.Point(16, 74)
    Me.CaptionLabel.Name = UiStrings.CaptionLabelName
    Me.CaptionLabel.Size = New System.Drawing.Size(27, 13)
    Me.CaptionLabel.TabIndex = 3
    Me.CaptionLabel.Text = UiStrings.CaptionLabelText
    '
    'TextPanel
    '
    Me.TextPanel.Controls.Add(Me.ContentTextBox)
    Me.TextPanel.Location = New System.Drawing.Point(22, 93)
    Me.TextPanel.Name = UiStrings.TextPanelName
    Me.TextPanel.Size = New System.Drawing.Size(316, 119)
    Me.TextPanel.TabIndex = 2
    '
    'ContentTextBox
    '
    Me.ContentTextBox.BackColor = System.Drawing.SystemColors.Window
    Me.ContentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.ContentTextBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ContentTextBox.Location = New System.Drawing.Point(2, 2)
    Me.ContentTextBox.Multiline = True
    Me.ContentTextBox.Name = UiStrings.ContentTextBoxName
    Me.ContentTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
    Me.ContentTextBox.Size = New System.Drawing.Size(312, 115)
    Me.ContentTextBox.TabIndex = 0
    '
    'InputPanel
    '
    Me.InputPanel.Controls.Add(Me.InputEdit)
    Me.InputPanel.Location = New System.Drawing.Point(22, 31)
    Me.InputPanel.Name = UiStrings.InputPanelName
    Me.InputPanel.Size = New System.Drawing.Size(316, 21)
    Me.InputPanel.TabIndex = 1
    '
    'InputEdit
    '
    Me.InputEdit.Dock = System.Windows.Forms.DockStyle.Fill
    Me.InputEdit.Location = New System.Drawing.Point(2, 2)
    Me.InputEdit.Name = UiStrings.InputEditName
    Me.InputEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.InputEdit.Size = New System.Drawing.Size(312, 18)
    Me.InputEdit.TabIndex = 0
    '
    'TitleLabel
    '
    Me.TitleLabel.Location = New System.Drawing.Point(12, 12)
    Me.TitleLabel.Name = UiStrings.TitleLabelName
    Me.TitleLabel.Size = New System.Drawing.Size(31, 13)
    Me.TitleLabel.TabIndex = 0
    Me.TitleLabel.Text = UiStrings.TitleLabelText
    '
    'TextInputDialog
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.AbortButton
    Me.ClientSize = New System.Drawing.Size(347, 256)
    Me.Controls.Add(Me.MainPanel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = UiStrings.DialogName
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = UiStrings.DialogText
    CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MainPanel.ResumeLayout(False)
    Me.MainPanel.PerformLayout()
    CType(Me.TextPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TextPanel.ResumeLayout(False)
    Me.TextPanel.PerformLayout()
    CType(Me.InputPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.InputPanel.ResumeLayout(False)
    CType(Me.InputEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents AbortButton As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents CaptionLabel As DevExpress.XtraEditors.LabelControl
  Friend WithEvents TextPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents InputPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents InputEdit As DevExpress.XtraEditors.TextEdit
  Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
  Friend WithEvents ContentTextBox As System.Windows.Forms.TextBox

End Class
