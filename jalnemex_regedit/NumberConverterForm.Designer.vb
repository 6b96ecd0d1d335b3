<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumberConverterForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PanelMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ModeGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ModeRadio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelInput As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InputText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InputLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelResult As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ResultText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResultLabel As DevExpress.XtraEditors.LabelControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelMain = New DevExpress.XtraEditors.PanelControl
        Me.ModeGroup = New DevExpress.XtraEditors.GroupControl
        Me.ModeRadio = New DevExpress.XtraEditors.RadioGroup
        Me.PanelInput = New DevExpress.XtraEditors.PanelControl
        Me.InputText = New DevExpress.XtraEditors.TextEdit
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.InputLabel = New DevExpress.XtraEditors.LabelControl
        Me.PanelResult = New DevExpress.XtraEditors.PanelControl
        Me.ResultText = New DevExpress.XtraEditors.TextEdit
        Me.ResultLabel = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMain.SuspendLayout()
        CType(Me.ModeGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModeGroup.SuspendLayout()
        CType(Me.ModeRadio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInput.SuspendLayout()
        CType(Me.InputText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelResult.SuspendLayout()
        CType(Me.ResultText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMain
        '
        Me.PanelMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelMain.Controls.Add(Me.ModeGroup)
        Me.PanelMain.Controls.Add(Me.PanelInput)
        Me.PanelMain.Controls.Add(Me.OkButton)
        Me.PanelMain.Controls.Add(Me.CancelButton)
        Me.PanelMain.Controls.Add(Me.InputLabel)
        Me.PanelMain.Controls.Add(Me.PanelResult)
        Me.PanelMain.Controls.Add(Me.ResultLabel)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(0, 0)
        Me.PanelMain.LookAndFeel.SkinName = UiStrings.en
        Me.PanelMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelMain.Name = UiStrings.ᙯ
        Me.PanelMain.Size = New System.Drawing.Size(343, 252)
        Me.PanelMain.TabIndex = 4
        '
        'ModeGroup
        '
        Me.ModeGroup.Controls.Add(Me.ModeRadio)
        Me.ModeGroup.Location = New System.Drawing.Point(22, 129)
        Me.ModeGroup.LookAndFeel.SkinName = UiStrings.ᙱ
        Me.ModeGroup.Name = UiStrings.eo
        Me.ModeGroup.Size = New System.Drawing.Size(309, 78)
        Me.ModeGroup.TabIndex = 7
        Me.ModeGroup.Text = UiStrings.ᝃ
        '
        'ModeRadio
        '
        Me.ModeRadio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModeRadio.Location = New System.Drawing.Point(2, 20)
        Me.ModeRadio.Name = UiStrings.ᝅ
        Me.ModeRadio.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ModeRadio.Properties.Appearance.Options.UseBackColor = True
        Me.ModeRadio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ModeRadio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, UiStrings.ᝇ), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, UiStrings.ᝉ)})
        Me.ModeRadio.Size = New System.Drawing.Size(305, 56)
        Me.ModeRadio.TabIndex = 0
        '
        'PanelInput
        '
        Me.PanelInput.Controls.Add(Me.InputText)
        Me.PanelInput.Location = New System.Drawing.Point(22, 93)
        Me.PanelInput.Name = UiStrings.ᝋ
        Me.PanelInput.Size = New System.Drawing.Size(309, 21)
        Me.PanelInput.TabIndex = 6
        '
        'InputText
        '
        Me.InputText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputText.Location = New System.Drawing.Point(2, 2)
        Me.InputText.Name = UiStrings.ᝍ
        Me.InputText.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InputText.Properties.Mask.IgnoreMaskBlank = False
        Me.InputText.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.InputText.Properties.Mask.PlaceHolder = " "c
        Me.InputText.Properties.Mask.ShowPlaceHolders = False
        Me.InputText.Size = New System.Drawing.Size(305, 18)
        Me.InputText.TabIndex = 1
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(123, 218)
        Me.OkButton.Name = UiStrings.ᝏ
        Me.OkButton.Size = New System.Drawing.Size(97, 28)
        Me.OkButton.TabIndex = 5
        Me.OkButton.Text = UiStrings.ᝑ
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(241, 218)
        Me.CancelButton.Name = UiStrings.et
        Me.CancelButton.Size = New System.Drawing.Size(97, 28)
        Me.CancelButton.TabIndex = 4
        Me.CancelButton.Text = UiStrings.ev
        '
        'InputLabel
        '
        Me.InputLabel.Location = New System.Drawing.Point(14, 72)
        Me.InputLabel.Name = UiStrings.ew
        Me.InputLabel.Size = New System.Drawing.Size(27, 13)
        Me.InputLabel.TabIndex = 3
        Me.InputLabel.Text = UiStrings.ey
        '
        'PanelResult
        '
        Me.PanelResult.Controls.Add(Me.ResultText)
        Me.PanelResult.Location = New System.Drawing.Point(22, 31)
        Me.PanelResult.Name = UiStrings.fa
        Me.PanelResult.Size = New System.Drawing.Size(309, 21)
        Me.PanelResult.TabIndex = 1
        '
        'ResultText
        '
        Me.ResultText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultText.Location = New System.Drawing.Point(2, 2)
        Me.ResultText.Name = UiStrings.fc
        Me.ResultText.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ResultText.Properties.ReadOnly = True
        Me.ResultText.Size = New System.Drawing.Size(305, 18)
        Me.ResultText.TabIndex = 0
        '
        'ResultLabel
        '
        Me.ResultLabel.Location = New System.Drawing.Point(10, 10)
        Me.ResultLabel.Name = UiStrings.fd
        Me.ResultLabel.Size = New System.Drawing.Size(31, 13)
        Me.ResultLabel.TabIndex = 0
        Me.ResultLabel.Text = UiStrings.ᝡ
        '
        'NumberConverterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 252)
        Me.Controls.Add(Me.PanelMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = UiStrings.ᝣ
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = UiStrings.ᝥ
        CType(Me.PanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMain.ResumeLayout(False)
        Me.PanelMain.PerformLayout()
        CType(Me.ModeGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModeGroup.ResumeLayout(False)
        CType(Me.ModeRadio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInput.ResumeLayout(False)
        CType(Me.InputText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelResult.ResumeLayout(False)
        CType(Me.ResultText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
