Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Designer Generated Code"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Me.MainBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainBar = New DevExpress.XtraBars.Bar
        Me.FileMenu2 = New DevExpress.XtraBars.BarSubItem
        Me.SaveButton = New DevExpress.XtraBars.BarButtonItem
        Me.PrintButton = New DevExpress.XtraBars.BarButtonItem
        Me.ExitButton = New DevExpress.XtraBars.BarButtonItem
        Me.HelpButton = New DevExpress.XtraBars.BarButtonItem
        Me.ViewMenu2 = New DevExpress.XtraBars.BarSubItem
        Me.RefreshButton = New DevExpress.XtraBars.BarButtonItem
        Me.SettingsButton = New DevExpress.XtraBars.BarButtonItem
        Me.CutButton = New DevExpress.XtraBars.BarButtonItem
        Me.SaveItem = New DevExpress.XtraBars.BarButtonItem
        Me.NewButton = New DevExpress.XtraBars.BarButtonItem
        Me.ExportItem = New DevExpress.XtraBars.BarButtonItem
        Me.SearchButton = New DevExpress.XtraBars.BarButtonItem
        Me.EditMenu = New DevExpress.XtraBars.BarSubItem
        Me.ToolsMenu = New DevExpress.XtraBars.BarSubItem
        Me.ShowToolbarItem = New DevExpress.XtraBars.BarCheckItem
        Me.WindowMenu = New DevExpress.XtraBars.BarSubItem
        Me.ShowStatusItem = New DevExpress.XtraBars.BarCheckItem
        Me.WrapTextItem = New DevExpress.XtraBars.BarCheckItem
        Me.ShowGridItem = New DevExpress.XtraBars.BarCheckItem
        Me.LockLayoutItem = New DevExpress.XtraBars.BarCheckItem
        Me.ReportButton = New DevExpress.XtraBars.BarButtonItem
        Me.ReviewMenu = New DevExpress.XtraBars.BarSubItem
        Me.ExportButton = New DevExpress.XtraBars.BarButtonItem
        Me.ImportButton = New DevExpress.XtraBars.BarButtonItem
        Me.ApplyButton = New DevExpress.XtraBars.BarButtonItem
        Me.ItemClickButton = New DevExpress.XtraBars.BarButtonItem
        Me.ResetButton = New DevExpress.XtraBars.BarButtonItem
        Me.LogOnButton = New DevExpress.XtraBars.BarButtonItem
        Me.LogOffButton = New DevExpress.XtraBars.BarButtonItem
        Me.ChangeUserButton = New DevExpress.XtraBars.BarButtonItem
        Me.AboutButton = New DevExpress.XtraBars.BarButtonItem
        Me.Bar = New DevExpress.XtraBars.Bar
        Me.StaticItem = New DevExpress.XtraBars.BarStaticItem
        Me.PinCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.TopDock = New DevExpress.XtraBars.BarDockControl
        Me.BottomDock = New DevExpress.XtraBars.BarDockControl
        Me.LeftDock = New DevExpress.XtraBars.BarDockControl
        Me.RightDock = New DevExpress.XtraBars.BarDockControl
        Me.FilterButton = New DevExpress.XtraBars.BarButtonItem
        Me.FormatMenu = New DevExpress.XtraBars.BarSubItem
        Me.BoldItem = New DevExpress.XtraBars.BarCheckItem
        Me.ItalicItem = New DevExpress.XtraBars.BarCheckItem
        Me.UnderlineItem = New DevExpress.XtraBars.BarCheckItem
        Me.StrikeoutItem = New DevExpress.XtraBars.BarCheckItem
        Me.AlignLeftItem = New DevExpress.XtraBars.BarCheckItem
        Me.AlignRightItem = New DevExpress.XtraBars.BarCheckItem
        Me.InsertMenu = New DevExpress.XtraBars.BarSubItem
        Me.PreviewButton = New DevExpress.XtraBars.BarButtonItem
        Me.ZoomInButton = New DevExpress.XtraBars.BarButtonItem
        Me.ZoomOutButton = New DevExpress.XtraBars.BarButtonItem
        Me.FullScreenButton = New DevExpress.XtraBars.BarButtonItem
        Me.FirstBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.SecondBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.OpenButton = New DevExpress.XtraBars.BarButtonItem
        Me.ThirdBarButton = New DevExpress.XtraBars.BarButtonItem
        Me.CopyButton = New DevExpress.XtraBars.BarButtonItem
        Me.PasteButton = New DevExpress.XtraBars.BarButtonItem
        Me.FileMenu = New DevExpress.XtraBars.BarSubItem
        Me.ViewMenu = New DevExpress.XtraBars.BarSubItem
        Me.HelpMenu = New DevExpress.XtraBars.BarSubItem
        Me.ToolbarCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.StatusBarCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.LockLayoutCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.ToolsMenu2 = New DevExpress.XtraBars.BarSubItem
        Me.WindowMenu2 = New DevExpress.XtraBars.BarSubItem
        Me.OptionsMenu = New DevExpress.XtraBars.BarSubItem
        Me.SnapCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.ThemeCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.SoundCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.LanguageMenu = New DevExpress.XtraBars.BarSubItem
        Me.FullScreenCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.OpenItem = New DevExpress.XtraBars.BarButtonItem
        Me.FirstTrackBar = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
        Me.SecondTrackBar = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
        Me.LookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ThirdMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FourthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.FifthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SixthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThirdSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SeventhMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EighthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NinthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FifthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SixthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.TwelfthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThirteenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FourteenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SixteenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SeventhSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.FifteenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EleventhMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EighthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SeventeenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FourthSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.EighteenthMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.PopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FirstPanel = New DevExpress.XtraEditors.PanelControl
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.ThirdLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FirstLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FirstPictureBox = New System.Windows.Forms.PictureBox
        Me.ThirdPanel = New DevExpress.XtraEditors.PanelControl
        Me.PrivacyLink = New System.Windows.Forms.LinkLabel
        Me.SixthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SeventhLinkLabel = New System.Windows.Forms.LinkLabel
        Me.HoverPicture = New System.Windows.Forms.PictureBox
        Me.SecondPanel = New DevExpress.XtraEditors.PanelControl
        Me.LicenseLink = New System.Windows.Forms.LinkLabel
        Me.FourthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FifthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SecondPictureBox = New System.Windows.Forms.PictureBox
        Me.LogoPicture = New System.Windows.Forms.PictureBox
        Me.BannerPicture = New System.Windows.Forms.PictureBox
        Me.CloseButtonPicture = New System.Windows.Forms.PictureBox
        Me.VersionLabel = New DevExpress.XtraEditors.LabelControl
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.SupportPicture = New System.Windows.Forms.PictureBox
        Me.ContactLink = New System.Windows.Forms.LinkLabel
        Me.DownloadPicture = New System.Windows.Forms.PictureBox
        Me.TutorialLink = New System.Windows.Forms.LinkLabel
        Me.ForumLink = New System.Windows.Forms.LinkLabel
        Me.ManualLink = New System.Windows.Forms.LinkLabel
        Me.CopyrightLabel = New DevExpress.XtraEditors.LabelControl
        Me.PrintItem = New DevExpress.XtraBars.BarButtonItem
        Me.AboutLink = New System.Windows.Forms.LinkLabel
        Me.TitlePicture = New System.Windows.Forms.PictureBox
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        CType(Me.PopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirstPanel.SuspendLayout()
        CType(Me.FirstPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThirdPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdPanel.SuspendLayout()
        CType(Me.HoverPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondPanel.SuspendLayout()
        CType(Me.SecondPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannerPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseButtonPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DownloadPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainBarManager
        '
        Me.MainBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainBar, Me.Bar})
        Me.MainBarManager.DockControls.Add(Me.TopDock)
        Me.MainBarManager.DockControls.Add(Me.BottomDock)
        Me.MainBarManager.DockControls.Add(Me.LeftDock)
        Me.MainBarManager.DockControls.Add(Me.RightDock)
        Me.MainBarManager.Form = Me
        Me.MainBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.FileMenu2, Me.EditMenu, Me.ReviewMenu, Me.AboutButton, Me.ExportButton, Me.ResetButton, Me.LogOnButton, Me.LogOffButton, Me.ChangeUserButton, Me.ImportButton, Me.ToolsMenu, Me.ShowToolbarItem, Me.FilterButton, Me.WindowMenu, Me.ShowStatusItem, Me.WrapTextItem, Me.FormatMenu, Me.BoldItem, Me.ItalicItem, Me.UnderlineItem, Me.StrikeoutItem, Me.AlignLeftItem, Me.AlignRightItem, Me.ShowGridItem, Me.LockLayoutItem, Me.ReportButton, Me.ApplyButton, Me.InsertMenu, Me.SaveButton, Me.ExitButton, Me.PrintButton, Me.HelpButton, Me.PreviewButton, Me.ZoomInButton, Me.ZoomOutButton, Me.FullScreenButton, Me.FirstBarButton, Me.SecondBarButton, Me.OpenButton, Me.ViewMenu2, Me.RefreshButton, Me.SettingsButton, Me.SearchButton, Me.ThirdBarButton, Me.NewButton, Me.CopyButton, Me.CutButton, Me.PasteButton, Me.ItemClickButton, Me.StaticItem, Me.FileMenu, Me.ViewMenu, Me.HelpMenu, Me.ToolbarCheckItem, Me.StatusBarCheckItem, Me.LockLayoutCheckItem, Me.ToolsMenu2, Me.WindowMenu2, Me.OptionsMenu, Me.SnapCheckItem, Me.ThemeCheckItem, Me.SoundCheckItem, Me.LanguageMenu, Me.FullScreenCheckItem, Me.OpenItem, Me.PinCheckItem, Me.SaveItem, Me.ExportItem})
        Me.MainBarManager.MainMenu = Me.MainBar
        Me.MainBarManager.MaxItemId = 115
        Me.MainBarManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.FirstTrackBar, Me.SecondTrackBar})
        Me.MainBarManager.StatusBar = Me.Bar
        '
        'MainBar
        '
        Me.MainBar.BarName = ImageResources2.MainForm_MainBar_BarName
        Me.MainBar.DockCol = 0
        Me.MainBar.DockRow = 0
        Me.MainBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FileMenu2), New DevExpress.XtraBars.LinkPersistInfo(Me.ViewMenu2), New DevExpress.XtraBars.LinkPersistInfo(Me.EditMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.ReviewMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.AboutButton)})
        Me.MainBar.OptionsBar.AllowQuickCustomization = False
        Me.MainBar.OptionsBar.DrawDragBorder = False
        Me.MainBar.OptionsBar.UseWholeRow = True
        Me.MainBar.Text = ImageResources2.MainForm_MainBar_Text
        Me.MainBar.Visible = False
        '
        'FileMenu2
        '
        Me.FileMenu2.Caption = ImageResources2.MainForm_FileMenu2_Caption
        Me.FileMenu2.Id = 3
        Me.FileMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SaveButton), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ExitButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.HelpButton, True)})
        Me.FileMenu2.Name = ImageResources2.MainForm_FileMenu2_Name
        Me.FileMenu2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'SaveButton
        '
        Me.SaveButton.Caption = ImageResources2.MainForm_SaveButton_Caption
        Me.SaveButton.Id = 67
        Me.SaveButton.Name = ImageResources2.MainForm_SaveButton_Name
        '
        'PrintButton
        '
        Me.PrintButton.Caption = ImageResources2.MainForm_PrintButton_Caption
        Me.PrintButton.Id = 69
        Me.PrintButton.Name = ImageResources2.MainForm_PrintButton_Name
        '
        'ExitButton
        '
        Me.ExitButton.Caption = ImageResources2.MainForm_ExitButton_Caption
        Me.ExitButton.Id = 68
        Me.ExitButton.Name = ImageResources2.MainForm_ExitButton_Name
        '
        'HelpButton
        '
        Me.HelpButton.Caption = ImageResources2.MainForm_HelpButton_Caption
        Me.HelpButton.Id = WmWindowPosChanging
        Me.HelpButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X))
        Me.HelpButton.Name = ImageResources2.MainForm_HelpButton_Name
        '
        'ViewMenu2
        '
        Me.ViewMenu2.Caption = ImageResources2.MainForm_ViewMenu2_Caption
        Me.ViewMenu2.Id = 78
        Me.ViewMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.RefreshButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SettingsButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CutButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SaveItem), New DevExpress.XtraBars.LinkPersistInfo(Me.NewButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SearchButton)})
        Me.ViewMenu2.Name = ImageResources2.MainForm_ViewMenu2_Name
        '
        'RefreshButton
        '
        Me.RefreshButton.Caption = ImageResources2.MainForm_RefreshButton_Caption
        Me.RefreshButton.Enabled = False
        Me.RefreshButton.Id = 79
        Me.RefreshButton.Name = ImageResources2.MainForm_RefreshButton_Name
        '
        'SettingsButton
        '
        Me.SettingsButton.Caption = ImageResources2.MainForm_SettingsButton_Caption
        Me.SettingsButton.Id = 80
        Me.SettingsButton.Name = ImageResources2.MainForm_SettingsButton_Name
        '
        'CutButton
        '
        Me.CutButton.Caption = ImageResources2.MainForm_CutButton_Caption
        Me.CutButton.Id = 86
        Me.CutButton.Name = ImageResources2.MainForm_CutButton_Name
        '
        'SaveItem
        '
        Me.SaveItem.Caption = ImageResources2.MainForm_SaveItem_Caption
        Me.SaveItem.Id = 113
        Me.SaveItem.Name = ImageResources2.MainForm_SaveItem_Name
        '
        'NewButton
        '
        Me.NewButton.Caption = ImageResources2.MainForm_NewButton_Caption
        Me.NewButton.Id = 83
        Me.NewButton.Name = ImageResources2.MainForm_NewButton_Name
        '
        'ExportItem
        '
        Me.ExportItem.Caption = ImageResources2.MainForm_ExportItem_Caption
        Me.ExportItem.Id = 114
        Me.ExportItem.Name = ImageResources2.MainForm_ExportItem_Name
        '
        'SearchButton
        '
        Me.SearchButton.Caption = ImageResources2.MainForm_SearchButton_Caption
        Me.SearchButton.Id = 81
        Me.SearchButton.Name = ImageResources2.MainForm_SearchButton_Name
        '
        'EditMenu
        '
        Me.EditMenu.Caption = ImageResources2.MainForm_EditMenu_Caption
        Me.EditMenu.Id = 5
        Me.EditMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolsMenu, True), New DevExpress.XtraBars.LinkPersistInfo(Me.WindowMenu, True)})
        Me.EditMenu.Name = ImageResources2.MainForm_EditMenu_Name
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Caption = ImageResources2.MainForm_ToolsMenu_Caption
        Me.ToolsMenu.Id = 26
        Me.ToolsMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowToolbarItem)})
        Me.ToolsMenu.Name = ImageResources2.MainForm_ToolsMenu_Name
        '
        'ShowToolbarItem
        '
        Me.ShowToolbarItem.Caption = ImageResources2.MainForm_ShowToolbarItem_Caption
        Me.ShowToolbarItem.Id = 34
        Me.ShowToolbarItem.Name = ImageResources2.MainForm_ShowToolbarItem_Name
        Me.ShowToolbarItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'WindowMenu
        '
        Me.WindowMenu.Caption = ImageResources2.MainForm_WindowMenu_Caption
        Me.WindowMenu.Id = 40
        Me.WindowMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowStatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.WrapTextItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowGridItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.LockLayoutItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ReportButton, True)})
        Me.WindowMenu.Name = ImageResources2.MainForm_WindowMenu_Name
        '
        'ShowStatusItem
        '
        Me.ShowStatusItem.Caption = ImageResources2.MainForm_ShowStatusItem_Caption
        Me.ShowStatusItem.Id = 41
        Me.ShowStatusItem.Name = ImageResources2.MainForm_ShowStatusItem_Name
        '
        'WrapTextItem
        '
        Me.WrapTextItem.Caption = ImageResources2.MainForm_WrapTextItem_Caption
        Me.WrapTextItem.Id = 42
        Me.WrapTextItem.Name = ImageResources2.MainForm_WrapTextItem_Name
        '
        'ShowGridItem
        '
        Me.ShowGridItem.AllowAllUp = True
        Me.ShowGridItem.Caption = ImageResources2.MainForm_ShowGridItem_Caption
        Me.ShowGridItem.GroupIndex = 5
        Me.ShowGridItem.Id = 60
        Me.ShowGridItem.Name = ImageResources2.MainForm_ShowGridItem_Name
        '
        'LockLayoutItem
        '
        Me.LockLayoutItem.AllowAllUp = True
        Me.LockLayoutItem.Caption = ImageResources2.MainForm_LockLayoutItem_Caption
        Me.LockLayoutItem.GroupIndex = 5
        Me.LockLayoutItem.Id = 61
        Me.LockLayoutItem.Name = ImageResources2.MainForm_LockLayoutItem_Name
        '
        'ReportButton
        '
        Me.ReportButton.Caption = ImageResources2.MainForm_ReportButton_Caption
        Me.ReportButton.Id = 63
        Me.ReportButton.Name = ImageResources2.MainForm_ReportButton_Name
        Me.ReportButton.OwnFont = New System.Drawing.Font(ImageResources2.MainForm_ReportButton_OwnFont, 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.ReportButton.UseOwnFont = True
        '
        'ReviewMenu
        '
        Me.ReviewMenu.Caption = ImageResources2.MainForm_ReviewMenu_Caption
        Me.ReviewMenu.Id = 6
        Me.ReviewMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ExportButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ImportButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ApplyButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemClickButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.LogOnButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.LogOffButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ChangeUserButton, True)})
        Me.ReviewMenu.Name = ImageResources2.MainForm_ReviewMenu_Name
        '
        'ExportButton
        '
        Me.ExportButton.Caption = ImageResources2.MainForm_ExportButton_Caption
        Me.ExportButton.Id = 8
        Me.ExportButton.Name = ImageResources2.MainForm_ExportButton_Name
        '
        'ImportButton
        '
        Me.ImportButton.Caption = ImageResources2.MainForm_ImportButton_Caption
        Me.ImportButton.Id = 25
        Me.ImportButton.Name = ImageResources2.MainForm_ImportButton_Name
        '
        'ApplyButton
        '
        Me.ApplyButton.Caption = ImageResources2.MainForm_ApplyButton_Caption
        Me.ApplyButton.Id = 64
        Me.ApplyButton.Name = ImageResources2.MainForm_ApplyButton_Name
        '
        'ItemClickButton
        '
        Me.ItemClickButton.Caption = ImageResources2.MainForm_ItemClickButton_Caption
        Me.ItemClickButton.Id = 91
        Me.ItemClickButton.Name = ImageResources2.MainForm_ItemClickButton_Name
        '
        'ResetButton
        '
        Me.ResetButton.Caption = ImageResources2.MainForm_ResetButton_Caption
        Me.ResetButton.Id = 9
        Me.ResetButton.Name = ImageResources2.MainForm_ResetButton_Name
        '
        'LogOnButton
        '
        Me.LogOnButton.Caption = ImageResources2.MainForm_LogOnButton_Caption
        Me.LogOnButton.Id = 10
        Me.LogOnButton.Name = ImageResources2.MainForm_LogOnButton_Name
        '
        'LogOffButton
        '
        Me.LogOffButton.Caption = ImageResources2.MainForm_LogOffButton_Caption
        Me.LogOffButton.Id = 11
        Me.LogOffButton.Name = ImageResources2.MainForm_LogOffButton_Name
        '
        'ChangeUserButton
        '
        Me.ChangeUserButton.Caption = ImageResources2.MainForm_ChangeUserButton_Caption
        Me.ChangeUserButton.Id = 12
        Me.ChangeUserButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A))
        Me.ChangeUserButton.Name = ImageResources2.MainForm_ChangeUserButton_Name
        '
        'AboutButton
        '
        Me.AboutButton.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.AboutButton.Caption = ImageResources2.MainForm_AboutButton_Caption
        Me.AboutButton.Id = 7
        Me.AboutButton.Name = ImageResources2.MainForm_AboutButton_Name
        Me.AboutButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar
        '
        Me.Bar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Bar.Appearance.Options.UseBackColor = True
        Me.Bar.BarName = ImageResources2.MainForm_Bar_BarName
        Me.Bar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar.DockCol = 0
        Me.Bar.DockRow = 0
        Me.Bar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StaticItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PinCheckItem)})
        Me.Bar.OptionsBar.AllowQuickCustomization = False
        Me.Bar.OptionsBar.DrawDragBorder = False
        Me.Bar.OptionsBar.UseWholeRow = True
        Me.Bar.Text = ImageResources2.MainForm_Bar_Text
        '
        'StaticItem
        '
        Me.StaticItem.Caption = ImageResources2.MainForm_StaticItem_Caption
        Me.StaticItem.Id = 93
        Me.StaticItem.Name = ImageResources2.MainForm_StaticItem_Name
        Me.StaticItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'PinCheckItem
        '
        Me.PinCheckItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PinCheckItem.Caption = ImageResources2.MainForm_PinCheckItem_Caption
        Me.PinCheckItem.Glyph = ImageResources.NorthWind
        Me.PinCheckItem.Id = 111
        Me.PinCheckItem.Name = ImageResources2.MainForm_PinCheckItem_Name
        Me.PinCheckItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'FilterButton
        '
        Me.FilterButton.Caption = ImageResources2.MainForm_FilterButton_Caption
        Me.FilterButton.Id = 37
        Me.FilterButton.Name = ImageResources2.MainForm_FilterButton_Name
        '
        'FormatMenu
        '
        Me.FormatMenu.Caption = ImageResources2.MainForm_FormatMenu_Caption
        Me.FormatMenu.Id = 44
        Me.FormatMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BoldItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ItalicItem), New DevExpress.XtraBars.LinkPersistInfo(Me.UnderlineItem)})
        Me.FormatMenu.Name = ImageResources2.MainForm_FormatMenu_Name
        '
        'BoldItem
        '
        Me.BoldItem.AllowAllUp = True
        Me.BoldItem.Caption = ImageResources2.MainForm_BoldItem_Caption
        Me.BoldItem.GroupIndex = 1
        Me.BoldItem.Id = 45
        Me.BoldItem.Name = ImageResources2.MainForm_BoldItem_Name
        '
        'ItalicItem
        '
        Me.ItalicItem.AllowAllUp = True
        Me.ItalicItem.Caption = ImageResources2.MainForm_ItalicItem_Caption
        Me.ItalicItem.GroupIndex = 1
        Me.ItalicItem.Id = 46
        Me.ItalicItem.Name = ImageResources2.MainForm_ItalicItem_Name
        '
        'UnderlineItem
        '
        Me.UnderlineItem.AllowAllUp = True
        Me.UnderlineItem.Caption = ImageResources2.MainForm_UnderlineItem_Caption
        Me.UnderlineItem.GroupIndex = 1
        Me.UnderlineItem.Id = 47
        Me.UnderlineItem.Name = ImageResources2.MainForm_UnderlineItem_Name
        '
        'StrikeoutItem
        '
        Me.StrikeoutItem.AllowAllUp = True
        Me.StrikeoutItem.Caption = ImageResources2.MainForm_StrikeoutItem_Caption
        Me.StrikeoutItem.GroupIndex = 1
        Me.StrikeoutItem.Id = 52
        Me.StrikeoutItem.Name = ImageResources2.MainForm_StrikeoutItem_Name
        '
        'AlignLeftItem
        '
        Me.AlignLeftItem.AllowAllUp = True
        Me.AlignLeftItem.Caption = ImageResources2.MainForm_AlignLeftItem_Caption
        Me.AlignLeftItem.GroupIndex = 1
        Me.AlignLeftItem.Id = 53
        Me.AlignLeftItem.Name = ImageResources2.MainForm_AlignLeftItem_Name
        '
        'AlignRightItem
        '
        Me.AlignRightItem.AllowAllUp = True
        Me.AlignRightItem.Caption = ImageResources2.MainForm_AlignRightItem_Caption
        Me.AlignRightItem.GroupIndex = 1
        Me.AlignRightItem.Id = 54
        Me.AlignRightItem.Name = ImageResources2.MainForm_AlignRightItem_Name
        '
        'InsertMenu
        '
        Me.InsertMenu.Caption = ImageResources2.MainForm_InsertMenu_Caption
        Me.InsertMenu.Id = 65
        Me.InsertMenu.Name = ImageResources2.MainForm_InsertMenu_Name
        '
        'PreviewButton
        '
        Me.PreviewButton.Caption = ImageResources2.MainForm_PreviewButton_Caption
        Me.PreviewButton.Id = 71
        Me.PreviewButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M))
        Me.PreviewButton.Name = ImageResources2.MainForm_PreviewButton_Name
        '
        'ZoomInButton
        '
        Me.ZoomInButton.Caption = ImageResources2.MainForm_ZoomInButton_Caption
        Me.ZoomInButton.Id = 72
        Me.ZoomInButton.Name = ImageResources2.MainForm_ZoomInButton_Name
        '
        'ZoomOutButton
        '
        Me.ZoomOutButton.Caption = ImageResources2.MainForm_ZoomOutButton_Caption
        Me.ZoomOutButton.Id = 73
        Me.ZoomOutButton.Name = ImageResources2.MainForm_ZoomOutButton_Name
        '
        'FullScreenButton
        '
        Me.FullScreenButton.Caption = ImageResources2.MainForm_FullScreenButton_Caption
        Me.FullScreenButton.Id = 74
        Me.FullScreenButton.Name = ImageResources2.MainForm_FullScreenButton_Name
        '
        'FirstBarButton
        '
        Me.FirstBarButton.Caption = ImageResources2.MainForm_FirstBarButton_Caption
        Me.FirstBarButton.Id = 75
        Me.FirstBarButton.Name = ImageResources2.MainForm_FirstBarButton_Name
        '
        'SecondBarButton
        '
        Me.SecondBarButton.Caption = ImageResources2.MainForm_SecondBarButton_Caption
        Me.SecondBarButton.Id = 76
        Me.SecondBarButton.Name = ImageResources2.MainForm_SecondBarButton_Name
        '
        'OpenButton
        '
        Me.OpenButton.Caption = ImageResources2.MainForm_OpenButton_Caption
        Me.OpenButton.Id = 77
        Me.OpenButton.Name = ImageResources2.MainForm_OpenButton_Name
        Me.OpenButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ThirdBarButton
        '
        Me.ThirdBarButton.Caption = ImageResources2.MainForm_ThirdBarButton_Caption
        Me.ThirdBarButton.Id = 82
        Me.ThirdBarButton.Name = ImageResources2.MainForm_ThirdBarButton_Name
        Me.ThirdBarButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'CopyButton
        '
        Me.CopyButton.Caption = ImageResources2.MainForm_CopyButton_Caption
        Me.CopyButton.Id = 84
        Me.CopyButton.Name = ImageResources2.MainForm_CopyButton_Name
        '
        'PasteButton
        '
        Me.PasteButton.Caption = ImageResources2.MainForm_PasteButton_Caption
        Me.PasteButton.Id = 87
        Me.PasteButton.Name = ImageResources2.MainForm_PasteButton_Name
        '
        'FileMenu
        '
        Me.FileMenu.Caption = ImageResources2.MainForm_FileMenu_Caption
        Me.FileMenu.Id = 94
        Me.FileMenu.Name = ImageResources2.MainForm_FileMenu_Name
        '
        'ViewMenu
        '
        Me.ViewMenu.Caption = ImageResources2.MainForm_ViewMenu_Caption
        Me.ViewMenu.Id = 95
        Me.ViewMenu.Name = ImageResources2.MainForm_ViewMenu_Name
        '
        'HelpMenu
        '
        Me.HelpMenu.Caption = ImageResources2.MainForm_HelpMenu_Caption
        Me.HelpMenu.Id = 96
        Me.HelpMenu.Name = ImageResources2.MainForm_HelpMenu_Name
        '
        'ToolbarCheckItem
        '
        Me.ToolbarCheckItem.Caption = ImageResources2.MainForm_ToolbarCheckItem_Caption
        Me.ToolbarCheckItem.Checked = True
        Me.ToolbarCheckItem.GroupIndex = 1
        Me.ToolbarCheckItem.Id = 97
        Me.ToolbarCheckItem.Name = ImageResources2.MainForm_ToolbarCheckItem_Name
        '
        'StatusBarCheckItem
        '
        Me.StatusBarCheckItem.Caption = ImageResources2.MainForm_StatusBarCheckItem_Caption
        Me.StatusBarCheckItem.GroupIndex = 1
        Me.StatusBarCheckItem.Id = 98
        Me.StatusBarCheckItem.Name = ImageResources2.MainForm_StatusBarCheckItem_Name
        '
        'LockLayoutCheckItem
        '
        Me.LockLayoutCheckItem.Caption = ImageResources2.MainForm_LockLayoutCheckItem_Caption
        Me.LockLayoutCheckItem.GroupIndex = 1
        Me.LockLayoutCheckItem.Id = 99
        Me.LockLayoutCheckItem.Name = ImageResources2.MainForm_LockLayoutCheckItem_Name
        '
        'ToolsMenu2
        '
        Me.ToolsMenu2.Caption = ImageResources2.MainForm_ToolsMenu2_Caption
        Me.ToolsMenu2.Id = 100
        Me.ToolsMenu2.Name = ImageResources2.MainForm_ToolsMenu2_Name
        '
        'WindowMenu2
        '
        Me.WindowMenu2.Caption = ImageResources2.MainForm_WindowMenu2_Caption
        Me.WindowMenu2.Id = 101
        Me.WindowMenu2.Name = ImageResources2.MainForm_WindowMenu2_Name
        '
        'OptionsMenu
        '
        Me.OptionsMenu.Caption = ImageResources2.MainForm_OptionsMenu_Caption
        Me.OptionsMenu.Id = 102
        Me.OptionsMenu.Name = ImageResources2.MainForm_OptionsMenu_Name
        '
        'SnapCheckItem
        '
        Me.SnapCheckItem.Caption = ImageResources2.MainForm_SnapCheckItem_Caption
        Me.SnapCheckItem.GroupIndex = 1
        Me.SnapCheckItem.Id = 103
        Me.SnapCheckItem.Name = ImageResources2.MainForm_SnapCheckItem_Name
        '
        'ThemeCheckItem
        '
        Me.ThemeCheckItem.Caption = ImageResources2.MainForm_ThemeCheckItem_Caption
        Me.ThemeCheckItem.GroupIndex = 1
        Me.ThemeCheckItem.Id = 104
        Me.ThemeCheckItem.Name = ImageResources2.MainForm_ThemeCheckItem_Name
        '
        'SoundCheckItem
        '
        Me.SoundCheckItem.Caption = ImageResources2.MainForm_SoundCheckItem_Caption
        Me.SoundCheckItem.GroupIndex = 1
        Me.SoundCheckItem.Id = 105
        Me.SoundCheckItem.Name = ImageResources2.MainForm_SoundCheckItem_Name
        '
        'LanguageMenu
        '
        Me.LanguageMenu.Caption = ImageResources2.MainForm_LanguageMenu_Caption
        Me.LanguageMenu.Id = 106
        Me.LanguageMenu.Name = ImageResources2.MainForm_LanguageMenu_Name
        '
        'FullScreenCheckItem
        '
        Me.FullScreenCheckItem.Caption = ImageResources2.MainForm_FullScreenCheckItem_Caption
        Me.FullScreenCheckItem.Id = 108
        Me.FullScreenCheckItem.Name = ImageResources2.MainForm_FullScreenCheckItem_Name
        '
        'OpenItem
        '
        Me.OpenItem.Caption = ImageResources2.MainForm_OpenItem_Caption
        Me.OpenItem.Id = 109
        Me.OpenItem.Name = ImageResources2.MainForm_OpenItem_Name
        '
        'FirstTrackBar
        '
        Me.FirstTrackBar.Name = ImageResources2.MainForm_FirstTrackBar_Name
        '
        'SecondTrackBar
        '
        Me.SecondTrackBar.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.SecondTrackBar.Maximum = 100
        Me.SecondTrackBar.Name = ImageResources2.MainForm_SecondTrackBar_Name
        Me.SecondTrackBar.Tag = 25
        '
        'LookAndFeel
        '
        Me.LookAndFeel.LookAndFeel.SkinName = ImageResources2.MainForm_LookAndFeel_SkinName
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstMenuItem, Me.EighthMenuItem, Me.NinthMenuItem, Me.EighthSeparator, Me.SeventeenthMenuItem, Me.FourthSeparator, Me.EighteenthMenuItem})
        Me.ContextMenu.Name = ImageResources2.MainForm_ContextMenu_Name
        Me.ContextMenu.Size = New System.Drawing.Size(195, 126)
        '
        'FirstMenuItem
        '
        Me.FirstMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondMenuItem, Me.FirstSeparator, Me.ThirdMenuItem, Me.FourthMenuItem, Me.SecondSeparator, Me.FifthMenuItem, Me.SixthMenuItem, Me.ThirdSeparator, Me.SeventhMenuItem})
        Me.FirstMenuItem.Name = ImageResources2.MainForm_FirstMenuItem_Name
        Me.FirstMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FirstMenuItem.Text = ImageResources2.MainForm_FirstMenuItem_Text
        '
        'SecondMenuItem
        '
        Me.SecondMenuItem.Name = ImageResources2.MainForm_SecondMenuItem_Name
        Me.SecondMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SecondMenuItem.Text = ImageResources2.MainForm_SecondMenuItem_Text
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = ImageResources2.MainForm_FirstSeparator_Name
        Me.FirstSeparator.Size = New System.Drawing.Size(182, 6)
        '
        'ThirdMenuItem
        '
        Me.ThirdMenuItem.Name = ImageResources2.MainForm_ThirdMenuItem_Name
        Me.ThirdMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ThirdMenuItem.Text = ImageResources2.MainForm_ThirdMenuItem_Text
        '
        'FourthMenuItem
        '
        Me.FourthMenuItem.Name = ImageResources2.MainForm_FourthMenuItem_Name
        Me.FourthMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FourthMenuItem.Text = ImageResources2.MainForm_FourthMenuItem_Text
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = ImageResources2.MainForm_SecondSeparator_Name
        Me.SecondSeparator.Size = New System.Drawing.Size(182, 6)
        '
        'FifthMenuItem
        '
        Me.FifthMenuItem.Name = ImageResources2.MainForm_FifthMenuItem_Name
        Me.FifthMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FifthMenuItem.Text = ImageResources2.MainForm_FifthMenuItem_Text
        '
        'SixthMenuItem
        '
        Me.SixthMenuItem.Name = ImageResources2.MainForm_SixthMenuItem_Name
        Me.SixthMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SixthMenuItem.Text = ImageResources2.MainForm_SixthMenuItem_Text
        '
        'ThirdSeparator
        '
        Me.ThirdSeparator.Name = ImageResources2.MainForm_ThirdSeparator_Name
        Me.ThirdSeparator.Size = New System.Drawing.Size(182, 6)
        '
        'SeventhMenuItem
        '
        Me.SeventhMenuItem.Name = ImageResources2.MainForm_SeventhMenuItem_Name
        Me.SeventhMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SeventhMenuItem.Text = ImageResources2.MainForm_SeventhMenuItem_Text
        '
        'EighthMenuItem
        '
        Me.EighthMenuItem.Name = ImageResources2.MainForm_EighthMenuItem_Name
        Me.EighthMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.EighthMenuItem.Text = ImageResources2.MainForm_EighthMenuItem_Text
        '
        'NinthMenuItem
        '
        Me.NinthMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TenthMenuItem, Me.FifthSeparator, Me.SixthSeparator, Me.TwelfthMenuItem, Me.ThirteenthMenuItem, Me.FourteenthMenuItem, Me.SixteenthMenuItem, Me.SeventhSeparator, Me.FifteenthMenuItem, Me.EleventhMenuItem})
        Me.NinthMenuItem.Name = ImageResources2.MainForm_NinthMenuItem_Name
        Me.NinthMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.NinthMenuItem.Text = ImageResources2.MainForm_NinthMenuItem_Text
        '
        'TenthMenuItem
        '
        Me.TenthMenuItem.Name = ImageResources2.MainForm_TenthMenuItem_Name
        Me.TenthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TenthMenuItem.Text = ImageResources2.MainForm_TenthMenuItem_Text
        '
        'FifthSeparator
        '
        Me.FifthSeparator.Name = ImageResources2.MainForm_FifthSeparator_Name
        Me.FifthSeparator.Size = New System.Drawing.Size(213, 6)
        '
        'SixthSeparator
        '
        Me.SixthSeparator.Name = ImageResources2.MainForm_SixthSeparator_Name
        Me.SixthSeparator.Size = New System.Drawing.Size(213, 6)
        '
        'TwelfthMenuItem
        '
        Me.TwelfthMenuItem.Name = ImageResources2.MainForm_TwelfthMenuItem_Name
        Me.TwelfthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TwelfthMenuItem.Text = ImageResources2.MainForm_TwelfthMenuItem_Text
        '
        'ThirteenthMenuItem
        '
        Me.ThirteenthMenuItem.Name = ImageResources2.MainForm_ThirteenthMenuItem_Name
        Me.ThirteenthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ThirteenthMenuItem.Text = ImageResources2.MainForm_ThirteenthMenuItem_Text
        '
        'FourteenthMenuItem
        '
        Me.FourteenthMenuItem.Name = ImageResources2.MainForm_FourteenthMenuItem_Name
        Me.FourteenthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.FourteenthMenuItem.Text = ImageResources2.MainForm_FourteenthMenuItem_Text
        '
        'SixteenthMenuItem
        '
        Me.SixteenthMenuItem.Name = ImageResources2.MainForm_SixteenthMenuItem_Name
        Me.SixteenthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SixteenthMenuItem.Text = ImageResources2.MainForm_SixteenthMenuItem_Text
        '
        'SeventhSeparator
        '
        Me.SeventhSeparator.Name = ImageResources2.MainForm_SeventhSeparator_Name
        Me.SeventhSeparator.Size = New System.Drawing.Size(213, 6)
        '
        'FifteenthMenuItem
        '
        Me.FifteenthMenuItem.Name = ImageResources2.MainForm_FifteenthMenuItem_Name
        Me.FifteenthMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.FifteenthMenuItem.Text = ImageResources2.MainForm_FifteenthMenuItem_Text
        '
        'EleventhMenuItem
        '
        Me.EleventhMenuItem.Name = ImageResources2.MainForm_EleventhMenuItem_Name
        Me.EleventhMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.EleventhMenuItem.Text = ImageResources2.MainForm_EleventhMenuItem_Text
        '
        'EighthSeparator
        '
        Me.EighthSeparator.Name = ImageResources2.MainForm_EighthSeparator_Name
        Me.EighthSeparator.Size = New System.Drawing.Size(191, 6)
        '
        'SeventeenthMenuItem
        '
        Me.SeventeenthMenuItem.Name = ImageResources2.MainForm_SeventeenthMenuItem_Name
        Me.SeventeenthMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SeventeenthMenuItem.Text = ImageResources2.MainForm_SeventeenthMenuItem_Text
        '
        'FourthSeparator
        '
        Me.FourthSeparator.Name = ImageResources2.MainForm_FourthSeparator_Name
        Me.FourthSeparator.Size = New System.Drawing.Size(191, 6)
        '
        'EighteenthMenuItem
        '
        Me.EighteenthMenuItem.Name = ImageResources2.MainForm_EighteenthMenuItem_Name
        Me.EighteenthMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.EighteenthMenuItem.Text = ImageResources2.MainForm_EighteenthMenuItem_Text
        '
        'Timer
        '
        Me.Timer.Interval = 2000
        '
        'PopupMenu
        '
        Me.PopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ZoomInButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ZoomOutButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FullScreenButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FirstBarButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SecondBarButton, True)})
        Me.PopupMenu.Manager = Me.MainBarManager
        Me.PopupMenu.Name = ImageResources2.MainForm_PopupMenu_Name
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.ContextMenu
        Me.TrayIcon.Text = ImageResources2.MainForm_TrayIcon_Text
        Me.TrayIcon.Visible = True
        '
        'FirstPanel
        '
        Me.FirstPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FirstPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FirstPanel.Appearance.Options.UseBackColor = True
        Me.FirstPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FirstPanel.Controls.Add(Me.HelpLink)
        Me.FirstPanel.Controls.Add(Me.ThirdLinkLabel)
        Me.FirstPanel.Controls.Add(Me.FirstLinkLabel)
        Me.FirstPanel.Controls.Add(Me.FirstPictureBox)
        Me.FirstPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstPanel.Location = New System.Drawing.Point(225, 114)
        Me.FirstPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.FirstPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FirstPanel.Name = ImageResources2.MainForm_FirstPanel_Name
        Me.FirstPanel.Size = New System.Drawing.Size(410, 80)
        Me.FirstPanel.TabIndex = 52
        '
        'HelpLink
        '
        Me.HelpLink.AutoSize = True
        Me.HelpLink.BackColor = System.Drawing.Color.Transparent
        Me.HelpLink.Font = New System.Drawing.Font(ImageResources2.MainForm_HelpLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HelpLink.LinkColor = System.Drawing.Color.DodgerBlue
        Me.HelpLink.Location = New System.Drawing.Point(82, 52)
        Me.HelpLink.Name = ImageResources2.MainForm_HelpLink_Name
        Me.HelpLink.Size = New System.Drawing.Size(69, 14)
        Me.HelpLink.TabIndex = 56
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = ImageResources2.MainForm_HelpLink_Text
        '
        'ThirdLinkLabel
        '
        Me.ThirdLinkLabel.AutoSize = True
        Me.ThirdLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.ThirdLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_ThirdLinkLabel_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ThirdLinkLabel.LinkColor = System.Drawing.Color.DodgerBlue
        Me.ThirdLinkLabel.Location = New System.Drawing.Point(82, 31)
        Me.ThirdLinkLabel.Name = ImageResources2.MainForm_ThirdLinkLabel_Name
        Me.ThirdLinkLabel.Size = New System.Drawing.Size(138, 14)
        Me.ThirdLinkLabel.TabIndex = 55
        Me.ThirdLinkLabel.TabStop = True
        Me.ThirdLinkLabel.Text = ImageResources2.MainForm_ThirdLinkLabel_Text
        '
        'FirstLinkLabel
        '
        Me.FirstLinkLabel.AutoSize = True
        Me.FirstLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.FirstLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_FirstLinkLabel_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FirstLinkLabel.LinkColor = System.Drawing.Color.Green
        Me.FirstLinkLabel.Location = New System.Drawing.Point(76, 6)
        Me.FirstLinkLabel.Name = ImageResources2.MainForm_FirstLinkLabel_Name
        Me.FirstLinkLabel.Size = New System.Drawing.Size(301, 18)
        Me.FirstLinkLabel.TabIndex = 53
        Me.FirstLinkLabel.TabStop = True
        Me.FirstLinkLabel.Text = ImageResources2.MainForm_FirstLinkLabel_Text
        '
        'FirstPictureBox
        '
        Me.FirstPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.FirstPictureBox.Image = ImageResources.security3
        Me.FirstPictureBox.Location = New System.Drawing.Point(5, 8)
        Me.FirstPictureBox.Name = ImageResources2.MainForm_FirstPictureBox_Name
        Me.FirstPictureBox.Size = New System.Drawing.Size(65, 65)
        Me.FirstPictureBox.TabIndex = 6
        Me.FirstPictureBox.TabStop = False
        '
        'ThirdPanel
        '
        Me.ThirdPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ThirdPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ThirdPanel.Appearance.Options.UseBackColor = True
        Me.ThirdPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ThirdPanel.Controls.Add(Me.PrivacyLink)
        Me.ThirdPanel.Controls.Add(Me.SixthLinkLabel)
        Me.ThirdPanel.Controls.Add(Me.SeventhLinkLabel)
        Me.ThirdPanel.Controls.Add(Me.HoverPicture)
        Me.ThirdPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirdPanel.Location = New System.Drawing.Point(225, 303)
        Me.ThirdPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.ThirdPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ThirdPanel.Name = ImageResources2.MainForm_ThirdPanel_Name
        Me.ThirdPanel.Size = New System.Drawing.Size(410, 80)
        Me.ThirdPanel.TabIndex = 56
        '
        'PrivacyLink
        '
        Me.PrivacyLink.AutoSize = True
        Me.PrivacyLink.BackColor = System.Drawing.Color.Transparent
        Me.PrivacyLink.Font = New System.Drawing.Font(ImageResources2.MainForm_PrivacyLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrivacyLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PrivacyLink.LinkColor = System.Drawing.Color.DodgerBlue
        Me.PrivacyLink.Location = New System.Drawing.Point(82, 52)
        Me.PrivacyLink.Name = ImageResources2.MainForm_PrivacyLink_Name
        Me.PrivacyLink.Size = New System.Drawing.Size(69, 14)
        Me.PrivacyLink.TabIndex = 58
        Me.PrivacyLink.TabStop = True
        Me.PrivacyLink.Text = ImageResources2.MainForm_PrivacyLink_Text
        '
        'SixthLinkLabel
        '
        Me.SixthLinkLabel.AutoSize = True
        Me.SixthLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.SixthLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_SixthLinkLabel_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SixthLinkLabel.LinkColor = System.Drawing.Color.DodgerBlue
        Me.SixthLinkLabel.Location = New System.Drawing.Point(82, 31)
        Me.SixthLinkLabel.Name = ImageResources2.MainForm_SixthLinkLabel_Name
        Me.SixthLinkLabel.Size = New System.Drawing.Size(159, 14)
        Me.SixthLinkLabel.TabIndex = 56
        Me.SixthLinkLabel.TabStop = True
        Me.SixthLinkLabel.Text = ImageResources2.MainForm_SixthLinkLabel_Text
        '
        'SeventhLinkLabel
        '
        Me.SeventhLinkLabel.AutoSize = True
        Me.SeventhLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.SeventhLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_SeventhLinkLabel_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SeventhLinkLabel.LinkColor = System.Drawing.Color.Green
        Me.SeventhLinkLabel.Location = New System.Drawing.Point(76, 6)
        Me.SeventhLinkLabel.Name = ImageResources2.MainForm_SeventhLinkLabel_Name
        Me.SeventhLinkLabel.Size = New System.Drawing.Size(258, 18)
        Me.SeventhLinkLabel.TabIndex = 54
        Me.SeventhLinkLabel.TabStop = True
        Me.SeventhLinkLabel.Text = ImageResources2.MainForm_SeventhLinkLabel_Text
        '
        'HoverPicture
        '
        Me.HoverPicture.BackColor = System.Drawing.Color.Transparent
        Me.HoverPicture.Image = ImageResources.top
        Me.HoverPicture.Location = New System.Drawing.Point(2, 9)
        Me.HoverPicture.Name = ImageResources2.MainForm_HoverPicture_Name
        Me.HoverPicture.Size = New System.Drawing.Size(61, 65)
        Me.HoverPicture.TabIndex = 6
        Me.HoverPicture.TabStop = False
        '
        'SecondPanel
        '
        Me.SecondPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SecondPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SecondPanel.Appearance.Options.UseBackColor = True
        Me.SecondPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SecondPanel.Controls.Add(Me.LicenseLink)
        Me.SecondPanel.Controls.Add(Me.FourthLinkLabel)
        Me.SecondPanel.Controls.Add(Me.FifthLinkLabel)
        Me.SecondPanel.Controls.Add(Me.SecondPictureBox)
        Me.SecondPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondPanel.Location = New System.Drawing.Point(225, 209)
        Me.SecondPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SecondPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SecondPanel.Name = ImageResources2.MainForm_SecondPanel_Name
        Me.SecondPanel.Size = New System.Drawing.Size(410, 80)
        Me.SecondPanel.TabIndex = 53
        '
        'LicenseLink
        '
        Me.LicenseLink.AutoSize = True
        Me.LicenseLink.BackColor = System.Drawing.Color.Transparent
        Me.LicenseLink.Font = New System.Drawing.Font(ImageResources2.MainForm_LicenseLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LicenseLink.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LicenseLink.Location = New System.Drawing.Point(82, 52)
        Me.LicenseLink.Name = ImageResources2.MainForm_LicenseLink_Name
        Me.LicenseLink.Size = New System.Drawing.Size(69, 14)
        Me.LicenseLink.TabIndex = 57
        Me.LicenseLink.TabStop = True
        Me.LicenseLink.Text = ImageResources2.MainForm_LicenseLink_Text
        '
        'FourthLinkLabel
        '
        Me.FourthLinkLabel.AutoSize = True
        Me.FourthLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.FourthLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_FourthLinkLabel_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FourthLinkLabel.LinkColor = System.Drawing.Color.DodgerBlue
        Me.FourthLinkLabel.Location = New System.Drawing.Point(82, 31)
        Me.FourthLinkLabel.Name = ImageResources2.MainForm_FourthLinkLabel_Name
        Me.FourthLinkLabel.Size = New System.Drawing.Size(295, 14)
        Me.FourthLinkLabel.TabIndex = 56
        Me.FourthLinkLabel.TabStop = True
        Me.FourthLinkLabel.Text = ImageResources2.MainForm_FourthLinkLabel_Text
        '
        'FifthLinkLabel
        '
        Me.FifthLinkLabel.AutoSize = True
        Me.FifthLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.FifthLinkLabel.Font = New System.Drawing.Font(ImageResources2.MainForm_FifthLinkLabel_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.FifthLinkLabel.LinkColor = System.Drawing.Color.Green
        Me.FifthLinkLabel.Location = New System.Drawing.Point(76, 6)
        Me.FifthLinkLabel.Name = ImageResources2.MainForm_FifthLinkLabel_Name
        Me.FifthLinkLabel.Size = New System.Drawing.Size(273, 18)
        Me.FifthLinkLabel.TabIndex = 54
        Me.FifthLinkLabel.TabStop = True
        Me.FifthLinkLabel.Text = ImageResources2.MainForm_FifthLinkLabel_Text
        '
        'SecondPictureBox
        '
        Me.SecondPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.SecondPictureBox.Image = ImageResources.picture52
        Me.SecondPictureBox.Location = New System.Drawing.Point(5, 8)
        Me.SecondPictureBox.Name = ImageResources2.MainForm_SecondPictureBox_Name
        Me.SecondPictureBox.Size = New System.Drawing.Size(65, 65)
        Me.SecondPictureBox.TabIndex = 6
        Me.SecondPictureBox.TabStop = False
        '
        'LogoPicture
        '
        Me.LogoPicture.Image = ImageResources.formAuto
        Me.LogoPicture.Location = New System.Drawing.Point(243, 397)
        Me.LogoPicture.Name = ImageResources2.MainForm_LogoPicture_Name
        Me.LogoPicture.Size = New System.Drawing.Size(411, 10)
        Me.LogoPicture.TabIndex = 64
        Me.LogoPicture.TabStop = False
        '
        'BannerPicture
        '
        Me.BannerPicture.Image = ImageResources.bullet_arrow_up_red
        Me.BannerPicture.Location = New System.Drawing.Point(186, 108)
        Me.BannerPicture.Name = ImageResources2.MainForm_BannerPicture_Name
        Me.BannerPicture.Size = New System.Drawing.Size(10, 330)
        Me.BannerPicture.TabIndex = 63
        Me.BannerPicture.TabStop = False
        '
        'CloseButtonPicture
        '
        Me.CloseButtonPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButtonPicture.Image = ImageResources.introPanel
        Me.CloseButtonPicture.Location = New System.Drawing.Point(-1, 24)
        Me.CloseButtonPicture.Name = ImageResources2.MainForm_CloseButtonPicture_Name
        Me.CloseButtonPicture.Size = New System.Drawing.Size(699, 85)
        Me.CloseButtonPicture.TabIndex = 65
        Me.CloseButtonPicture.TabStop = False
        '
        'VersionLabel
        '
        Me.VersionLabel.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.VersionLabel.Appearance.Options.UseForeColor = True
        Me.VersionLabel.Location = New System.Drawing.Point(8, 433)
        Me.VersionLabel.Name = ImageResources2.MainForm_VersionLabel_Name
        Me.VersionLabel.Size = New System.Drawing.Size(73, 13)
        Me.VersionLabel.TabIndex = 66
        Me.VersionLabel.Text = ImageResources2.MainForm_VersionLabel_Text
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.BackColor = System.Drawing.Color.Transparent
        Me.WebsiteLink.Font = New System.Drawing.Font(ImageResources2.MainForm_WebsiteLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WebsiteLink.LinkColor = System.Drawing.Color.Green
        Me.WebsiteLink.Location = New System.Drawing.Point(33, 187)
        Me.WebsiteLink.Name = ImageResources2.MainForm_WebsiteLink_Name
        Me.WebsiteLink.Size = New System.Drawing.Size(118, 14)
        Me.WebsiteLink.TabIndex = 69
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = ImageResources2.MainForm_WebsiteLink_Text
        '
        'SupportPicture
        '
        Me.SupportPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SupportPicture.Image = ImageResources.support
        Me.SupportPicture.Location = New System.Drawing.Point(61, 130)
        Me.SupportPicture.Name = ImageResources2.MainForm_SupportPicture_Name
        Me.SupportPicture.Size = New System.Drawing.Size(65, 54)
        Me.SupportPicture.TabIndex = 68
        Me.SupportPicture.TabStop = False
        '
        'ContactLink
        '
        Me.ContactLink.AutoSize = True
        Me.ContactLink.BackColor = System.Drawing.Color.Transparent
        Me.ContactLink.Font = New System.Drawing.Font(ImageResources2.MainForm_ContactLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ContactLink.LinkColor = System.Drawing.Color.Green
        Me.ContactLink.Location = New System.Drawing.Point(41, 293)
        Me.ContactLink.Name = ImageResources2.MainForm_ContactLink_Name
        Me.ContactLink.Size = New System.Drawing.Size(101, 14)
        Me.ContactLink.TabIndex = 71
        Me.ContactLink.TabStop = True
        Me.ContactLink.Text = ImageResources2.MainForm_ContactLink_Text
        '
        'DownloadPicture
        '
        Me.DownloadPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DownloadPicture.Image = ImageResources.home2
        Me.DownloadPicture.Location = New System.Drawing.Point(55, 229)
        Me.DownloadPicture.Name = ImageResources2.MainForm_DownloadPicture_Name
        Me.DownloadPicture.Size = New System.Drawing.Size(71, 61)
        Me.DownloadPicture.TabIndex = WmWindowPosChanging
        Me.DownloadPicture.TabStop = False
        '
        'TutorialLink
        '
        Me.TutorialLink.AutoSize = True
        Me.TutorialLink.BackColor = System.Drawing.Color.Transparent
        Me.TutorialLink.Font = New System.Drawing.Font(ImageResources2.MainForm_TutorialLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TutorialLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.TutorialLink.LinkColor = System.Drawing.Color.Green
        Me.TutorialLink.Location = New System.Drawing.Point(231, 418)
        Me.TutorialLink.Name = ImageResources2.MainForm_TutorialLink_Name
        Me.TutorialLink.Size = New System.Drawing.Size(52, 14)
        Me.TutorialLink.TabIndex = 72
        Me.TutorialLink.TabStop = True
        Me.TutorialLink.Text = ImageResources2.MainForm_TutorialLink_Text
        '
        'ForumLink
        '
        Me.ForumLink.AutoSize = True
        Me.ForumLink.BackColor = System.Drawing.Color.Transparent
        Me.ForumLink.Font = New System.Drawing.Font(ImageResources2.MainForm_ForumLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForumLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ForumLink.LinkColor = System.Drawing.Color.Green
        Me.ForumLink.Location = New System.Drawing.Point(380, 418)
        Me.ForumLink.Name = ImageResources2.MainForm_ForumLink_Name
        Me.ForumLink.Size = New System.Drawing.Size(51, 14)
        Me.ForumLink.TabIndex = 74
        Me.ForumLink.TabStop = True
        Me.ForumLink.Text = ImageResources2.MainForm_ForumLink_Text
        '
        'ManualLink
        '
        Me.ManualLink.AutoSize = True
        Me.ManualLink.BackColor = System.Drawing.Color.Transparent
        Me.ManualLink.Font = New System.Drawing.Font(ImageResources2.MainForm_ManualLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ManualLink.LinkColor = System.Drawing.Color.Green
        Me.ManualLink.Location = New System.Drawing.Point(553, 418)
        Me.ManualLink.Name = ImageResources2.MainForm_ManualLink_Name
        Me.ManualLink.Size = New System.Drawing.Size(80, 14)
        Me.ManualLink.TabIndex = 76
        Me.ManualLink.TabStop = True
        Me.ManualLink.Text = ImageResources2.MainForm_ManualLink_Text
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CopyrightLabel.Appearance.Options.UseBackColor = True
        Me.CopyrightLabel.Appearance.Options.UseForeColor = True
        Me.CopyrightLabel.Location = New System.Drawing.Point(548, 435)
        Me.CopyrightLabel.Name = ImageResources2.MainForm_CopyrightLabel_Name
        Me.CopyrightLabel.Size = New System.Drawing.Size(89, 13)
        Me.CopyrightLabel.TabIndex = 77
        Me.CopyrightLabel.Text = ImageResources2.MainForm_CopyrightLabel_Text
        '
        'PrintItem
        '
        Me.PrintItem.Caption = ImageResources2.MainForm_PrintItem_Caption
        Me.PrintItem.Id = 80
        Me.PrintItem.Name = ImageResources2.MainForm_PrintItem_Name
        '
        'AboutLink
        '
        Me.AboutLink.AutoSize = True
        Me.AboutLink.BackColor = System.Drawing.Color.Transparent
        Me.AboutLink.Font = New System.Drawing.Font(ImageResources2.MainForm_AboutLink_Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AboutLink.LinkColor = System.Drawing.Color.Green
        Me.AboutLink.Location = New System.Drawing.Point(50, 398)
        Me.AboutLink.Name = ImageResources2.MainForm_AboutLink_Name
        Me.AboutLink.Size = New System.Drawing.Size(82, 14)
        Me.AboutLink.TabIndex = 79
        Me.AboutLink.TabStop = True
        Me.AboutLink.Text = ImageResources2.MainForm_AboutLink_Text
        '
        'TitlePicture
        '
        Me.TitlePicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TitlePicture.Image = ImageResources.diplomat
        Me.TitlePicture.Location = New System.Drawing.Point(55, 326)
        Me.TitlePicture.Name = ImageResources2.MainForm_TitlePicture_Name
        Me.TitlePicture.Size = New System.Drawing.Size(71, 69)
        Me.TitlePicture.TabIndex = 78
        Me.TitlePicture.TabStop = False
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 478)
        Me.Controls.Add(Me.AboutLink)
        Me.Controls.Add(Me.TitlePicture)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.ContactLink)
        Me.Controls.Add(Me.ManualLink)
        Me.Controls.Add(Me.ForumLink)
        Me.Controls.Add(Me.DownloadPicture)
        Me.Controls.Add(Me.TutorialLink)
        Me.Controls.Add(Me.SupportPicture)
        Me.Controls.Add(Me.ThirdPanel)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.BannerPicture)
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.CloseButtonPicture)
        Me.Controls.Add(Me.FirstPanel)
        Me.Controls.Add(Me.SecondPanel)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Controls.Add(Me.TopDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(655, 506)
        Me.MinimumSize = New System.Drawing.Size(655, 506)
        Me.Name = ImageResources2.MainForm_Name
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ImageResources2.MainForm_Text
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        CType(Me.PopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FirstPanel.ResumeLayout(False)
        Me.FirstPanel.PerformLayout()
        CType(Me.FirstPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThirdPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdPanel.ResumeLayout(False)
        Me.ThirdPanel.PerformLayout()
        CType(Me.HoverPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondPanel.ResumeLayout(False)
        Me.SecondPanel.PerformLayout()
        CType(Me.SecondPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannerPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseButtonPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DownloadPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
