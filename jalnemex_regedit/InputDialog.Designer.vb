<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class InputDialog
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
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PromptLabel = New DevExpress.XtraEditors.LabelControl()
        Me.InputPanel = New DevExpress.XtraEditors.PanelControl()
        Me.InputBox = New DevExpress.XtraEditors.TextEdit()
        Me.ValuePanel = New DevExpress.XtraEditors.PanelControl()
        Me.ValueBox = New DevExpress.XtraEditors.TextEdit()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.InputPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputPanel.SuspendLayout()
        CType(Me.InputBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValuePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ValuePanel.SuspendLayout()
        CType(Me.ValueBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.OkButton)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.PromptLabel)
        Me.MainPanel.Controls.Add(Me.InputPanel)
        Me.MainPanel.Controls.Add(Me.ValuePanel)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MainPanel.Name = "PanelControl1"
        Me.MainPanel.Size = New System.Drawing.Size(347, 173)
        Me.MainPanel.TabIndex = 8
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(123, 136)
        Me.OkButton.Name = "btnOk"
        Me.OkButton.Size = New System.Drawing.Size(97, 28)
        Me.OkButton.TabIndex = 3
        Me.OkButton.Text = "OK"
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(241, 136)
        Me.CancelButton.Name = "btnCancel"
        Me.CancelButton.Size = New System.Drawing.Size(97, 28)
        Me.CancelButton.TabIndex = 4
        Me.CancelButton.Text = "Cancel"
        '
        'PromptLabel
        '
        Me.PromptLabel.Location = New System.Drawing.Point(14, 72)
        Me.PromptLabel.Name = "LabelControl3"
        Me.PromptLabel.Size = New System.Drawing.Size(27, 13)
        Me.PromptLabel.TabIndex = 3
        Me.PromptLabel.Text = "New:"
        '
        'InputPanel
        '
        Me.InputPanel.Controls.Add(Me.InputBox)
        Me.InputPanel.Location = New System.Drawing.Point(22, 93)
        Me.InputPanel.Name = "PanelControl3"
        Me.InputPanel.Size = New System.Drawing.Size(316, 21)
        Me.InputPanel.TabIndex = 2
        '
        'InputBox
        '
        Me.InputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputBox.Location = New System.Drawing.Point(2, 2)
        Me.InputBox.Name = "txtNewName"
        Me.InputBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InputBox.Size = New System.Drawing.Size(312, 18)
        Me.InputBox.TabIndex = 1
        '
        'ValuePanel
        '
        Me.ValuePanel.Controls.Add(Me.ValueBox)
        Me.ValuePanel.Location = New System.Drawing.Point(22, 31)
        Me.ValuePanel.Name = "PanelControl2"
        Me.ValuePanel.Size = New System.Drawing.Size(316, 21)
        Me.ValuePanel.TabIndex = 1
        '
        'ValueBox
        '
        Me.ValueBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValueBox.Location = New System.Drawing.Point(2, 2)
        Me.ValueBox.Name = "txtOldName"
        Me.ValueBox.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ValueBox.Properties.ReadOnly = True
        Me.ValueBox.Size = New System.Drawing.Size(312, 18)
        Me.ValueBox.TabIndex = 2
        Me.ValueBox.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(10, 10)
        Me.TitleLabel.Name = "LabelControl2"
        Me.TitleLabel.Size = New System.Drawing.Size(31, 13)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Old:"
        '
        'InputDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 173)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReNamerAdvanced"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter key's name"
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.InputPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputPanel.ResumeLayout(False)
        CType(Me.InputBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValuePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ValuePanel.ResumeLayout(False)
        CType(Me.ValueBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PromptLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InputPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InputBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ValuePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ValueBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
End Class
