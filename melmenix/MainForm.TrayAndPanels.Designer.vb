Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstBarButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondBarButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThirdBarButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FirstTrackBar As DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
    Friend WithEvents SecondTrackBar As DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
    Friend WithEvents LookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ThirdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FifthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeventhMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EighthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NinthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EleventhMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TwelfthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirteenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourteenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifteenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixteenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeventhSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EighthSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeventeenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EighteenthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents PopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ItemClickButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FirstPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FirstPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FirstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SecondPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SecondPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Bar As DevExpress.XtraBars.Bar
    Friend WithEvents StaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ThirdLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FourthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FifthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ThirdPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SixthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SeventhLinkLabel As System.Windows.Forms.LinkLabel

End Class
