<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationForm))
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl
        Me.SuccessLabel = New DevExpress.XtraEditors.LabelControl
        Me.StatusLabel = New DevExpress.XtraEditors.LabelControl
        Me.KeyTextBox = New DevExpress.XtraEditors.TextEdit
        Me.PurchaseLink = New System.Windows.Forms.LinkLabel
        Me.ActivateButton = New DevExpress.XtraEditors.SimpleButton
        Me.SeparatorBottom = New System.Windows.Forms.PictureBox
        Me.LogoBox = New System.Windows.Forms.PictureBox
        Me.KeyLabel = New DevExpress.XtraEditors.LabelControl
        Me.NameTextBox = New DevExpress.XtraEditors.TextEdit
        Me.NameLabel = New DevExpress.XtraEditors.LabelControl
        Me.DescriptionLabel = New DevExpress.XtraEditors.LabelControl
        Me.HeadingLabel = New DevExpress.XtraEditors.LabelControl
        Me.IconBox = New System.Windows.Forms.PictureBox
        Me.ActivateLink = New System.Windows.Forms.LinkLabel
        Me.IntroLabel = New DevExpress.XtraEditors.LabelControl
        Me.SeparatorTop = New System.Windows.Forms.PictureBox
        Me.QuitButton = New DevExpress.XtraEditors.SimpleButton
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.SubtitleLabel = New DevExpress.XtraEditors.LabelControl
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.KeyTextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.ContentImage = ImageResources.te
        Me.MainPanel.ContentImageAlignement = System.Drawing.ContentAlignment.TopLeft
        Me.MainPanel.Controls.Add(Me.SuccessLabel)
        Me.MainPanel.Controls.Add(Me.StatusLabel)
        Me.MainPanel.Controls.Add(Me.KeyTextBox)
        Me.MainPanel.Controls.Add(Me.PurchaseLink)
        Me.MainPanel.Controls.Add(Me.ActivateButton)
        Me.MainPanel.Controls.Add(Me.SeparatorBottom)
        Me.MainPanel.Controls.Add(Me.LogoBox)
        Me.MainPanel.Controls.Add(Me.KeyLabel)
        Me.MainPanel.Controls.Add(Me.NameTextBox)
        Me.MainPanel.Controls.Add(Me.NameLabel)
        Me.MainPanel.Controls.Add(Me.DescriptionLabel)
        Me.MainPanel.Controls.Add(Me.HeadingLabel)
        Me.MainPanel.Controls.Add(Me.IconBox)
        Me.MainPanel.Controls.Add(Me.ActivateLink)
        Me.MainPanel.Controls.Add(Me.IntroLabel)
        Me.MainPanel.Controls.Add(Me.SeparatorTop)
        Me.MainPanel.Controls.Add(Me.QuitButton)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.SubtitleLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = ImageResources2.ᙍ
        Me.MainPanel.Size = New System.Drawing.Size(593, 430)
        Me.MainPanel.TabIndex = 0
        '
        'SuccessLabel
        '
        Me.SuccessLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SuccessLabel.Appearance.Font = New System.Drawing.Font(ImageResources2.ᙏ, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuccessLabel.Appearance.ForeColor = System.Drawing.Color.Green
        Me.SuccessLabel.Appearance.Options.UseBackColor = True
        Me.SuccessLabel.Appearance.Options.UseFont = True
        Me.SuccessLabel.Appearance.Options.UseForeColor = True
        Me.SuccessLabel.Location = New System.Drawing.Point(198, 215)
        Me.SuccessLabel.Name = ImageResources2.ᙑ
        Me.SuccessLabel.Size = New System.Drawing.Size(260, 19)
        Me.SuccessLabel.TabIndex = 69
        Me.SuccessLabel.Text = ImageResources2.ᙓ
        Me.SuccessLabel.Visible = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Appearance.ForeColor = System.Drawing.Color.Brown
        Me.StatusLabel.Appearance.Options.UseForeColor = True
        Me.StatusLabel.Location = New System.Drawing.Point(179, 390)
        Me.StatusLabel.Name = ImageResources2.ᙕ
        Me.StatusLabel.Size = New System.Drawing.Size(176, 13)
        Me.StatusLabel.TabIndex = 68
        Me.StatusLabel.Text = ImageResources2.ᙗ
        '
        'KeyTextBox
        '
        Me.KeyTextBox.Location = New System.Drawing.Point(179, 364)
        Me.KeyTextBox.Name = ImageResources2.ᙳ
        Me.KeyTextBox.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KeyTextBox.Size = New System.Drawing.Size(283, 20)
        Me.KeyTextBox.TabIndex = 67
        '
        'PurchaseLink
        '
        Me.PurchaseLink.AutoSize = True
        Me.PurchaseLink.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseLink.Enabled = False
        Me.PurchaseLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PurchaseLink.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PurchaseLink.Location = New System.Drawing.Point(468, 367)
        Me.PurchaseLink.Name = ImageResources2.ᙛ
        Me.PurchaseLink.Size = New System.Drawing.Size(47, 13)
        Me.PurchaseLink.TabIndex = 66
        Me.PurchaseLink.TabStop = True
        Me.PurchaseLink.Text = ImageResources2.ᙝ
        '
        'ActivateButton
        '
        Me.ActivateButton.Appearance.Font = New System.Drawing.Font(ImageResources2.ᙟ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateButton.Appearance.Options.UseFont = True
        Me.ActivateButton.Location = New System.Drawing.Point(382, 392)
        Me.ActivateButton.LookAndFeel.SkinName = ImageResources2.ᙡ
        Me.ActivateButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ActivateButton.Name = ImageResources2.ᙣ
        Me.ActivateButton.Size = New System.Drawing.Size(80, 30)
        Me.ActivateButton.TabIndex = 65
        Me.ActivateButton.Text = ImageResources2.ᙥ
        '
        'SeparatorBottom
        '
        Me.SeparatorBottom.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorBottom.Image = CType(resources.GetObject(ImageResources2.ᙧ), System.Drawing.Image)
        Me.SeparatorBottom.Location = New System.Drawing.Point(21, 262)
        Me.SeparatorBottom.Name = ImageResources2.ᙩ
        Me.SeparatorBottom.Size = New System.Drawing.Size(474, 10)
        Me.SeparatorBottom.TabIndex = 64
        Me.SeparatorBottom.TabStop = False
        '
        'LogoBox
        '
        Me.LogoBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoBox.Image = CType(resources.GetObject(ImageResources2.ᙫ), System.Drawing.Image)
        Me.LogoBox.Location = New System.Drawing.Point(12, 341)
        Me.LogoBox.Name = ImageResources2.ea
        Me.LogoBox.Size = New System.Drawing.Size(37, 39)
        Me.LogoBox.TabIndex = 63
        Me.LogoBox.TabStop = False
        '
        'KeyLabel
        '
        Me.KeyLabel.Location = New System.Drawing.Point(55, 369)
        Me.KeyLabel.Name = ImageResources2.ᙯ
        Me.KeyLabel.Size = New System.Drawing.Size(112, 13)
        Me.KeyLabel.TabIndex = 62
        Me.KeyLabel.Text = ImageResources2.ᙱ
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(179, 334)
        Me.NameTextBox.Name = ImageResources2.eb
        Me.NameTextBox.Size = New System.Drawing.Size(283, 20)
        Me.NameTextBox.TabIndex = 61
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(55, 337)
        Me.NameLabel.Name = ImageResources2.ᝃ
        Me.NameLabel.Size = New System.Drawing.Size(118, 13)
        Me.NameLabel.TabIndex = 60
        Me.NameLabel.Text = ImageResources2.ᝅ
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(53, 306)
        Me.DescriptionLabel.Name = ImageResources2.ᝇ
        Me.DescriptionLabel.Size = New System.Drawing.Size(268, 13)
        Me.DescriptionLabel.TabIndex = 59
        Me.DescriptionLabel.Text = ImageResources2.ᝉ
        '
        'HeadingLabel
        '
        Me.HeadingLabel.Appearance.Font = New System.Drawing.Font(ImageResources2.ᝋ, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Appearance.Options.UseFont = True
        Me.HeadingLabel.Location = New System.Drawing.Point(36, 284)
        Me.HeadingLabel.Name = ImageResources2.ᝍ
        Me.HeadingLabel.Size = New System.Drawing.Size(175, 16)
        Me.HeadingLabel.TabIndex = 58
        Me.HeadingLabel.Text = ImageResources2.ᝏ
        '
        'IconBox
        '
        Me.IconBox.BackColor = System.Drawing.Color.Transparent
        Me.IconBox.Image = CType(resources.GetObject(ImageResources2.ᝑ), System.Drawing.Image)
        Me.IconBox.Location = New System.Drawing.Point(153, 206)
        Me.IconBox.Name = ImageResources2.eg
        Me.IconBox.Size = New System.Drawing.Size(37, 39)
        Me.IconBox.TabIndex = 57
        Me.IconBox.TabStop = False
        '
        'ActivateLink
        '
        Me.ActivateLink.AutoSize = True
        Me.ActivateLink.BackColor = System.Drawing.Color.Transparent
        Me.ActivateLink.Font = New System.Drawing.Font(ImageResources2.ei, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ActivateLink.Location = New System.Drawing.Point(196, 215)
        Me.ActivateLink.Name = ImageResources2.ej
        Me.ActivateLink.Size = New System.Drawing.Size(259, 18)
        Me.ActivateLink.TabIndex = 56
        Me.ActivateLink.TabStop = True
        Me.ActivateLink.Text = ImageResources2.el
        '
        'IntroLabel
        '
        Me.IntroLabel.Appearance.Options.UseTextOptions = True
        Me.IntroLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.IntroLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.IntroLabel.Location = New System.Drawing.Point(53, 164)
        Me.IntroLabel.Name = ImageResources2.en
        Me.IntroLabel.Size = New System.Drawing.Size(372, 29)
        Me.IntroLabel.TabIndex = 53
        Me.IntroLabel.Text = ImageResources2.ep
        '
        'SeparatorTop
        '
        Me.SeparatorTop.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorTop.Image = CType(resources.GetObject(ImageResources2.eq), System.Drawing.Image)
        Me.SeparatorTop.Location = New System.Drawing.Point(21, 129)
        Me.SeparatorTop.Name = ImageResources2.ᝡ
        Me.SeparatorTop.Size = New System.Drawing.Size(474, 10)
        Me.SeparatorTop.TabIndex = 50
        Me.SeparatorTop.TabStop = False
        '
        'QuitButton
        '
        Me.QuitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.QuitButton.Location = New System.Drawing.Point(512, 392)
        Me.QuitButton.LookAndFeel.SkinName = ImageResources2.ᝣ
        Me.QuitButton.LookAndFeel.UseDefaultLookAndFeel = False
        Me.QuitButton.Name = ImageResources2.ᝥ
        Me.QuitButton.Size = New System.Drawing.Size(69, 30)
        Me.QuitButton.TabIndex = 47
        Me.QuitButton.Text = ImageResources2.ᝧ
        '
        'TitleLabel
        '
        Me.TitleLabel.Appearance.Font = New System.Drawing.Font(ImageResources2.ᝩ, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Appearance.Options.UseFont = True
        Me.TitleLabel.Location = New System.Drawing.Point(36, 142)
        Me.TitleLabel.Name = ImageResources2.ᝫ
        Me.TitleLabel.Size = New System.Drawing.Size(182, 16)
        Me.TitleLabel.TabIndex = 44
        Me.TitleLabel.Text = ImageResources2.er
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Appearance.Font = New System.Drawing.Font(ImageResources2.ᝯ, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.Appearance.Options.UseFont = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(21, 100)
        Me.SubtitleLabel.Name = ImageResources2.et
        Me.SubtitleLabel.Size = New System.Drawing.Size(393, 18)
        Me.SubtitleLabel.TabIndex = 0
        Me.SubtitleLabel.Text = ImageResources2.eu
        '
        'ActivationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.QuitButton
        Me.ClientSize = New System.Drawing.Size(593, 430)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(ImageResources2.ឃ), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ImageResources2.ច
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ImageResources2.ជ
        Me.TopMost = True
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.KeyTextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents QuitButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorTop As System.Windows.Forms.PictureBox
    Friend WithEvents IntroLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ActivateLink As System.Windows.Forms.LinkLabel
    Friend WithEvents IconBox As System.Windows.Forms.PictureBox
    Friend WithEvents KeyTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PurchaseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ActivateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorBottom As System.Windows.Forms.PictureBox
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents KeyLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HeadingLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SuccessLabel As DevExpress.XtraEditors.LabelControl
End Class
