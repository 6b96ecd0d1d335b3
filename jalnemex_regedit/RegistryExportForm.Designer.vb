<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistryExportForm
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
    Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
    Me.FormatPanel = New DevExpress.XtraEditors.PanelControl()
    Me.FormatCombo = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
    Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
    Me.FormatLabel = New DevExpress.XtraEditors.LabelControl()
    Me.PathPanel = New DevExpress.XtraEditors.PanelControl()
    Me.PathEdit = New DevExpress.XtraEditors.ButtonEdit()
    Me.PathLabel = New DevExpress.XtraEditors.LabelControl()
    Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
    CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MainPanel.SuspendLayout()
    CType(Me.FormatPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.FormatPanel.SuspendLayout()
    CType(Me.FormatCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PathPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PathPanel.SuspendLayout()
    CType(Me.PathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'MainPanel
    '
    Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.MainPanel.Controls.Add(Me.FormatPanel)
    Me.MainPanel.Controls.Add(Me.OkButton)
    Me.MainPanel.Controls.Add(Me.CancelButton)
    Me.MainPanel.Controls.Add(Me.FormatLabel)
    Me.MainPanel.Controls.Add(Me.PathPanel)
    Me.MainPanel.Controls.Add(Me.PathLabel)
    Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.MainPanel.Location = New System.Drawing.Point(0, 0)
    Me.MainPanel.LookAndFeel.SkinName = UiStrings.SkinName
    Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
    Me.MainPanel.Name = UiStrings.MainPanelName
    Me.MainPanel.Size = New System.Drawing.Size(456, 183)
    Me.MainPanel.TabIndex = 9
    '
    'FormatPanel
    '
    Me.FormatPanel.Controls.Add(Me.FormatCombo)
    Me.FormatPanel.Location = New System.Drawing.Point(24, 91)
    Me.FormatPanel.Name = UiStrings.FormatPanelName
    Me.FormatPanel.Size = New System.Drawing.Size(420, 24)
    Me.FormatPanel.TabIndex = 5
    '
    'FormatCombo
    '
    Me.FormatCombo.Dock = System.Windows.Forms.DockStyle.Fill
    Me.FormatCombo.Location = New System.Drawing.Point(2, 2)
    Me.FormatCombo.Name = UiStrings.FormatComboName
    Me.FormatCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.FormatCombo.Size = New System.Drawing.Size(416, 20)
    Me.FormatCombo.TabIndex = 0
    '
    'OkButton
    '
    Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.OkButton.Location = New System.Drawing.Point(229, 142)
    Me.OkButton.Name = UiStrings.OkButtonName
    Me.OkButton.Size = New System.Drawing.Size(97, 28)
    Me.OkButton.TabIndex = 3
    Me.OkButton.Text = UiStrings.OkButtonText
    '
    'CancelButton
    '
    Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.CancelButton.Location = New System.Drawing.Point(347, 142)
    Me.CancelButton.Name = UiStrings.CancelButtonName
    Me.CancelButton.Size = New System.Drawing.Size(97, 28)
    Me.CancelButton.TabIndex = 4
    Me.CancelButton.Text = UiStrings.CancelButtonText
    '
    'FormatLabel
    '
    Me.FormatLabel.Location = New System.Drawing.Point(14, 72)
    Me.FormatLabel.Name = UiStrings.FormatLabelName
    Me.FormatLabel.Size = New System.Drawing.Size(69, 13)
    Me.FormatLabel.TabIndex = 3
    Me.FormatLabel.Text = UiStrings.FormatLabelText
    '
    'PathPanel
    '
    Me.PathPanel.Controls.Add(Me.PathEdit)
    Me.PathPanel.Location = New System.Drawing.Point(22, 31)
    Me.PathPanel.Name = UiStrings.PathPanelName
    Me.PathPanel.Size = New System.Drawing.Size(422, 26)
    Me.PathPanel.TabIndex = 1
    '
    'PathEdit
    '
    Me.PathEdit.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PathEdit.Location = New System.Drawing.Point(2, 2)
    Me.PathEdit.Name = UiStrings.PathEditName
    Me.PathEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, UiStrings.BrowseButtonCaption, -1, True, True, False, DevExpress.Utils.HorzAlignment.Near, Resources2.FolderOpenIcon16)})
    Me.PathEdit.Size = New System.Drawing.Size(418, 22)
    Me.PathEdit.TabIndex = 0
    '
    'PathLabel
    '
    Me.PathLabel.Location = New System.Drawing.Point(10, 10)
    Me.PathLabel.Name = UiStrings.PathLabelName
    Me.PathLabel.Size = New System.Drawing.Size(31, 13)
    Me.PathLabel.TabIndex = 0
    Me.PathLabel.Text = UiStrings.PathLabelText
    '
    'SaveDialog
    '
    Me.SaveDialog.Filter = UiStrings.SaveDialogFilter
    '
    'RegistryExportForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(456, 183)
    Me.Controls.Add(Me.MainPanel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = UiStrings.FormName
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = UiStrings.FormTitle
    CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MainPanel.ResumeLayout(False)
    Me.MainPanel.PerformLayout()
    CType(Me.FormatPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.FormatPanel.ResumeLayout(False)
    CType(Me.FormatCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PathPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PathPanel.ResumeLayout(False)
    CType(Me.PathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents FormatLabel As DevExpress.XtraEditors.LabelControl
  Friend WithEvents PathPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents PathEdit As DevExpress.XtraEditors.ButtonEdit
  Friend WithEvents PathLabel As DevExpress.XtraEditors.LabelControl
  Friend WithEvents FormatPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents FormatCombo As DevExpress.XtraEditors.ComboBoxEdit
  Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
End Class
