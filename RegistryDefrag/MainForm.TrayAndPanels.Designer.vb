Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ConfirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SupportLink As System.Windows.Forms.LinkLabel
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents HeaderPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents ContactLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LogoImage As System.Windows.Forms.PictureBox
    Friend WithEvents FooterPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ReleaseNotesLink As System.Windows.Forms.LinkLabel
    Friend WithEvents BannerImage As System.Windows.Forms.PictureBox
    Friend WithEvents AutoStartCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MinimizeToTrayCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents AppLookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfterAboutSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeforeExitSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrailingSeparator As System.Windows.Forms.ToolStripSeparator

End Class
