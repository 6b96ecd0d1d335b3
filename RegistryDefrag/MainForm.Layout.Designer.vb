Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.HomeLink = New System.Windows.Forms.LinkLabel()
        Me.MenuManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainBar = New DevExpress.XtraBars.Bar()
        Me.FileMenu = New DevExpress.XtraBars.BarSubItem()
        Me.NewItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ToolbarButton = New DevExpress.XtraBars.BarButtonItem()
        Me.OpenItem = New DevExpress.XtraBars.BarButtonItem()
        Me.SaveItem = New DevExpress.XtraBars.BarButtonItem()
        Me.EditMenu = New DevExpress.XtraBars.BarSubItem()
        Me.CopyItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PasteItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CutItem = New DevExpress.XtraBars.BarButtonItem()
        Me.DeleteItem = New DevExpress.XtraBars.BarButtonItem()
        Me.UndoItem = New DevExpress.XtraBars.BarButtonItem()
        Me.RedoItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ExitItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewMenu = New DevExpress.XtraBars.BarSubItem()
        Me.ShowToolbarItem = New DevExpress.XtraBars.BarCheckItem()
        Me.AutoSaveCheck = New DevExpress.XtraBars.BarCheckItem()
        Me.ShowStatusBarItem = New DevExpress.XtraBars.BarCheckItem()
        Me.WordWrapItem = New DevExpress.XtraBars.BarCheckItem()
        Me.ShowGridItem = New DevExpress.XtraBars.BarCheckItem()
        Me.HelpMenu = New DevExpress.XtraBars.BarSubItem()
        Me.AboutItem = New DevExpress.XtraBars.BarButtonItem()
        Me.OpenButton = New DevExpress.XtraBars.BarButtonItem()
        Me.SaveButton = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportButton = New DevExpress.XtraBars.BarButtonItem()
        Me.RefreshButton = New DevExpress.XtraBars.BarButtonItem()
        Me.HelpButton = New DevExpress.XtraBars.BarButtonItem()
        Me.MainBar2 = New DevExpress.XtraBars.Bar()
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.ProgressItem = New DevExpress.XtraBars.BarEditItem()
        Me.ProgressRepository = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.TopDock = New DevExpress.XtraBars.BarDockControl()
        Me.BottomDock = New DevExpress.XtraBars.BarDockControl()
        Me.LeftDock = New DevExpress.XtraBars.BarDockControl()
        Me.RightDock = New DevExpress.XtraBars.BarDockControl()
        Me.CloseButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ZoomInButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ZoomOutButton = New DevExpress.XtraBars.BarButtonItem()
        Me.NextButton = New DevExpress.XtraBars.BarButtonItem()
        Me.PreviousButton = New DevExpress.XtraBars.BarButtonItem()
        Me.StopButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ContinueButton = New DevExpress.XtraBars.BarButtonItem()
        Me.PauseButton = New DevExpress.XtraBars.BarButtonItem()
        Me.StartButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ExitButton = New DevExpress.XtraBars.BarButtonItem()
        Me.AboutButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ContactButton = New DevExpress.XtraBars.BarButtonItem()
        Me.VersionItem = New DevExpress.XtraBars.BarStaticItem()
        Me.ZoomItem = New DevExpress.XtraBars.BarEditItem()
        Me.ZoomSpinEdit = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.ReadOnlyItem = New DevExpress.XtraBars.BarCheckItem()
        Me.LogoPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.ContentBrowser = New System.Windows.Forms.WebBrowser()
        Me.IconBox = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ConfirmButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.HelpLink = New System.Windows.Forms.LinkLabel()
        Me.SupportLink = New System.Windows.Forms.LinkLabel()
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel()
        Me.HeaderPanel = New DevExpress.XtraEditors.PanelControl()
        Me.AutoStartCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.TitleLabel2 = New System.Windows.Forms.Label()
        Me.ContactLink = New System.Windows.Forms.LinkLabel()
        Me.LogoImage = New System.Windows.Forms.PictureBox()
        Me.FooterPanel = New DevExpress.XtraEditors.PanelControl()
        Me.MinimizeToTrayCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ReleaseNotesLink = New System.Windows.Forms.LinkLabel()
        Me.BannerImage = New System.Windows.Forms.PictureBox()
        Me.AppLookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfterAboutSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeforeExitSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrailingSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.LogMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusLabel2 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SubProgressBar = New System.Windows.Forms.ProgressBar()
        Me.MainProgressBar = New System.Windows.Forms.ProgressBar()
        Me.DetailLabel = New DevExpress.XtraEditors.LabelControl()
        Me.BackgroundTask = New System.ComponentModel.BackgroundWorker()
        Me.VersionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.TitleLabel3 = New DevExpress.XtraEditors.LabelControl()
        Me.WebsiteLabel = New DevExpress.XtraEditors.LabelControl()
        Me.CopyrightLabel = New DevExpress.XtraEditors.LabelControl()
        Me.CountLabel = New DevExpress.XtraEditors.LabelControl()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ContentPanel.SuspendLayout()
        CType(Me.MenuManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressRepository, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomSpinEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.AutoStartCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FooterPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FooterPanel.SuspendLayout()
        CType(Me.MinimizeToTrayCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BannerImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrayMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.BackgroundImage = ImageResources.WIN_MAIN_TOP_BKG_IMG_PNG
        Me.ContentPanel.Controls.Add(Me.HomeLink)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ContentPanel.Location = New System.Drawing.Point(0, 24)
        Me.ContentPanel.Name = "Panel2"
        Me.ContentPanel.Size = New System.Drawing.Size(625, 54)
        Me.ContentPanel.TabIndex = 9
        '
        'HomeLink
        '
        Me.HomeLink.AutoSize = True
        Me.HomeLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeLink.ForeColor = System.Drawing.Color.SteelBlue
        Me.HomeLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HomeLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.HomeLink.Location = New System.Drawing.Point(502, 20)
        Me.HomeLink.Name = "LinkLabel3"
        Me.HomeLink.Size = New System.Drawing.Size(105, 14)
        Me.HomeLink.TabIndex = 120
        Me.HomeLink.TabStop = True
        Me.HomeLink.Text = "www.misabex.net"
        '
        'MenuManager
        '
        Me.MenuManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainBar, Me.MainBar2})
        Me.MenuManager.DockControls.Add(Me.TopDock)
        Me.MenuManager.DockControls.Add(Me.BottomDock)
        Me.MenuManager.DockControls.Add(Me.LeftDock)
        Me.MenuManager.DockControls.Add(Me.RightDock)
        Me.MenuManager.Form = Me
        Me.MenuManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu, Me.HelpMenu, Me.NewItem, Me.CloseButton, Me.SaveItem, Me.PasteItem, Me.CutItem, Me.DeleteItem, Me.UndoItem, Me.RedoItem, Me.PrintItem, Me.ExitItem, Me.ZoomInButton, Me.ZoomOutButton, Me.NextButton, Me.PreviousButton, Me.ShowToolbarItem, Me.ShowStatusBarItem, Me.WordWrapItem, Me.AboutItem, Me.OpenButton, Me.SaveButton, Me.StopButton, Me.PrintButton, Me.ExportButton, Me.RefreshButton, Me.ShowGridItem, Me.OpenItem, Me.ContinueButton, Me.PauseButton, Me.StartButton, Me.ExitButton, Me.StatusItem, Me.AboutButton, Me.ContactButton, Me.HelpButton, Me.ProgressItem, Me.CopyItem, Me.VersionItem, Me.ZoomItem, Me.ReadOnlyItem, Me.AutoSaveCheck, Me.ToolbarButton})
        Me.MenuManager.MainMenu = Me.MainBar
        Me.MenuManager.MaxItemId = 53
        Me.MenuManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ProgressRepository, Me.ZoomSpinEdit})
        Me.MenuManager.StatusBar = Me.MainBar2
        '
        'MainBar
        '
        Me.MainBar.BarName = "Main Menu"
        Me.MainBar.DockCol = 0
        Me.MainBar.DockRow = 0
        Me.MainBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainBar.FloatLocation = New System.Drawing.Point(81, 165)
        Me.MainBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FileMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.EditMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.ViewMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.HelpMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.HelpButton)})
        Me.MainBar.OptionsBar.AllowQuickCustomization = False
        Me.MainBar.OptionsBar.DrawDragBorder = False
        Me.MainBar.OptionsBar.UseWholeRow = True
        Me.MainBar.Text = "Main Menu"
        '
        'FileMenu
        '
        Me.FileMenu.Caption = "&File"
        Me.FileMenu.Id = 0
        Me.FileMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.NewItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.OpenItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SaveItem, True)})
        Me.FileMenu.Name = "BarSubItem1"
        '
        'NewItem
        '
        Me.NewItem.Caption = "&Exit"
        Me.NewItem.Glyph = ImageResources.MENU_FILE_EXIT_PNG
        Me.NewItem.Id = 6
        Me.NewItem.Name = "BarButtonItem9"
        '
        'ToolbarButton
        '
        Me.ToolbarButton.Caption = "&Refresh"
        Me.ToolbarButton.Glyph = ImageResources.MENU_FILE_REFRESH_PNG
        Me.ToolbarButton.Id = 52
        Me.ToolbarButton.Name = "BarButtonItem21"
        '
        'OpenItem
        '
        Me.OpenItem.Caption = "Create &Report..."
        Me.OpenItem.Glyph = ImageResources.MENU_FILE_REPORT_PNG
        Me.OpenItem.Id = 33
        Me.OpenItem.Name = "BarButtonItem33"
        '
        'SaveItem
        '
        Me.SaveItem.Caption = "&Export Disk Map..."
        Me.SaveItem.Glyph = ImageResources.MENU_FILE_EXPORT_PNG
        Me.SaveItem.Id = 8
        Me.SaveItem.Name = "BarButtonItem11"
        '
        'EditMenu
        '
        Me.EditMenu.Caption = "&Defrag"
        Me.EditMenu.Id = 2
        Me.EditMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.CopyItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PasteItem), New DevExpress.XtraBars.LinkPersistInfo(Me.CutItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteItem), New DevExpress.XtraBars.LinkPersistInfo(Me.UndoItem), New DevExpress.XtraBars.LinkPersistInfo(Me.RedoItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ExitItem)})
        Me.EditMenu.Name = "BarSubItem3"
        '
        'CopyItem
        '
        Me.CopyItem.Caption = "Full &Backup..."
        Me.CopyItem.Glyph = ImageResources.MENU_DEFRAG_BACKUP_PNG
        Me.CopyItem.Id = 46
        Me.CopyItem.Name = "BarButtonItem2"
        '
        'PasteItem
        '
        Me.PasteItem.Caption = "&Restore"
        Me.PasteItem.Glyph = ImageResources.MENU_DEFRAG_RESTORE_PNG
        Me.PasteItem.Id = 9
        Me.PasteItem.Name = "BarButtonItem4"
        '
        'CutItem
        '
        Me.CutItem.Caption = "&Delete Backup"
        Me.CutItem.Glyph = ImageResources.MENU_DEFRAG_DELETE_PNG
        Me.CutItem.Id = 10
        Me.CutItem.Name = "BarButtonItem3"
        '
        'DeleteItem
        '
        Me.DeleteItem.Caption = "&Defragment"
        Me.DeleteItem.Enabled = False
        Me.DeleteItem.Glyph = ImageResources.MENU_TOOLS_DEFRAG_PNG
        Me.DeleteItem.Id = 11
        Me.DeleteItem.Name = "BarButtonItem5"
        '
        'UndoItem
        '
        Me.UndoItem.Caption = "&Repair"
        Me.UndoItem.Glyph = ImageResources.MENU_DEFRAG_REPAIR_PNG
        Me.UndoItem.Id = 12
        Me.UndoItem.Name = "BarButtonItem6"
        '
        'RedoItem
        '
        Me.RedoItem.Caption = "&Options"
        Me.RedoItem.Glyph = ImageResources.MENU_DEFRAG_OPTIONS_PNG
        Me.RedoItem.Id = 13
        Me.RedoItem.Name = "BarButtonItem7"
        '
        'PrintItem
        '
        Me.PrintItem.Caption = "Auto &Defrag"
        Me.PrintItem.Glyph = ImageResources.MENU_DEFRAG_AUTO_PNG
        Me.PrintItem.Id = 14
        Me.PrintItem.Name = "BarButtonItem8"
        '
        'ExitItem
        '
        Me.ExitItem.Caption = "Defrag &Log"
        Me.ExitItem.Glyph = ImageResources.MENU_DEFRAG_LOG_PNG
        Me.ExitItem.Id = 15
        Me.ExitItem.Name = "BarButtonItem10"
        '
        'ViewMenu
        '
        Me.ViewMenu.Caption = "S&ettings"
        Me.ViewMenu.Id = 3
        Me.ViewMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowToolbarItem), New DevExpress.XtraBars.LinkPersistInfo(Me.AutoSaveCheck, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowStatusBarItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.WordWrapItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowGridItem)})
        Me.ViewMenu.Name = "BarSubItem4"
        '
        'ShowToolbarItem
        '
        Me.ShowToolbarItem.Caption = "Auto-Analyse on Startup"
        Me.ShowToolbarItem.Checked = Global.My.MySettings.Default.bar_main_settings_autoanalyze
        Me.ShowToolbarItem.Id = 20
        Me.ShowToolbarItem.Name = "BarCheckItem2"
        '
        'AutoSaveCheck
        '
        Me.AutoSaveCheck.Caption = "Reboot after Update/Register"
        Me.AutoSaveCheck.Checked = Global.My.MySettings.Default.bar_main_settings_reboot
        Me.AutoSaveCheck.Id = 51
        Me.AutoSaveCheck.Name = "BarCheckItem4"
        '
        'ShowStatusBarItem
        '
        Me.ShowStatusBarItem.Caption = "Stay on Top"
        Me.ShowStatusBarItem.Checked = Global.My.MySettings.Default.bar_main_settings_ontop
        Me.ShowStatusBarItem.Id = 21
        Me.ShowStatusBarItem.Name = "BarCheckItem5"
        '
        'WordWrapItem
        '
        Me.WordWrapItem.Caption = "Minimize to Tray"
        Me.WordWrapItem.Checked = Global.My.MySettings.Default.bar_main_settings_mintotray
        Me.WordWrapItem.Id = 22
        Me.WordWrapItem.Name = "BarCheckItem1"
        '
        'ShowGridItem
        '
        Me.ShowGridItem.Caption = "Start Minimized"
        Me.ShowGridItem.Checked = Global.My.MySettings.Default.bar_main_settings_startminimized
        Me.ShowGridItem.Id = 32
        Me.ShowGridItem.Name = "BarCheckItem8"
        '
        'HelpMenu
        '
        Me.HelpMenu.Caption = "&Help"
        Me.HelpMenu.Id = 4
        Me.HelpMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.AboutItem), New DevExpress.XtraBars.LinkPersistInfo(Me.OpenButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SaveButton), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportButton), New DevExpress.XtraBars.LinkPersistInfo(Me.RefreshButton, True)})
        Me.HelpMenu.Name = "BarSubItem6"
        '
        'AboutItem
        '
        Me.AboutItem.Caption = "&Help Topics"
        Me.AboutItem.Glyph = ImageResources.MENU_HELP_HELP_PNG
        Me.AboutItem.Id = 24
        Me.AboutItem.Name = "BarButtonItem15"
        '
        'OpenButton
        '
        Me.OpenButton.Caption = "&Login Incorrect"
        Me.OpenButton.Glyph = ImageResources.MENU_FILE_REFRESH_PNG
        Me.OpenButton.Id = 25
        Me.OpenButton.Name = "BarButtonItem16"
        Me.OpenButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'SaveButton
        '
        Me.SaveButton.Caption = "&Order Support"
        Me.SaveButton.Id = 26
        Me.SaveButton.Name = "BarButtonItem17"
        Me.SaveButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PrintButton
        '
        Me.PrintButton.Caption = "&Extend Service"
        Me.PrintButton.Id = 28
        Me.PrintButton.Name = "BarButtonItem18"
        '
        'ExportButton
        '
        Me.ExportButton.Caption = "&Credits"
        Me.ExportButton.Id = 29
        Me.ExportButton.Name = "BarButtonItem19"
        '
        'RefreshButton
        '
        Me.RefreshButton.Caption = "&About"
        Me.RefreshButton.Glyph = ImageResources.MENU_DEFRAG_BACKUP_PNG
        Me.RefreshButton.Id = 30
        Me.RefreshButton.Name = "BarButtonItem22"
        '
        'HelpButton
        '
        Me.HelpButton.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.HelpButton.Caption = "Donate"
        Me.HelpButton.Id = 44
        Me.HelpButton.Name = "BarButtonItem48"
        '
        'MainBar2
        '
        Me.MainBar2.BarName = "Custom 3"
        Me.MainBar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.MainBar2.DockCol = 0
        Me.MainBar2.DockRow = 0
        Me.MainBar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.MainBar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.ProgressItem, "", False, True, True, 201)})
        Me.MainBar2.OptionsBar.AllowQuickCustomization = False
        Me.MainBar2.OptionsBar.DisableClose = True
        Me.MainBar2.OptionsBar.DisableCustomization = True
        Me.MainBar2.OptionsBar.DrawDragBorder = False
        Me.MainBar2.OptionsBar.DrawSizeGrip = True
        Me.MainBar2.OptionsBar.UseWholeRow = True
        Me.MainBar2.Text = "Statusbar"
        '
        'StatusItem
        '
        Me.StatusItem.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.StatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusItem.Caption = "Statusbar"
        Me.StatusItem.Id = 38
        Me.StatusItem.Name = "BarStaticItem2"
        Me.StatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        Me.StatusItem.Width = 32
        '
        'ProgressItem
        '
        Me.ProgressItem.Caption = "BarEditItem1"
        Me.ProgressItem.Edit = Me.ProgressRepository
        Me.ProgressItem.Id = 45
        Me.ProgressItem.Name = "BarEditItem1"
        Me.ProgressItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'ProgressRepository
        '
        Me.ProgressRepository.Name = "RepositoryItemProgressBar1"
        '
        'CloseButton
        '
        Me.CloseButton.Caption = "&Schedule"
        Me.CloseButton.Id = 7
        Me.CloseButton.Name = "BarButtonItem1"
        '
        'ZoomInButton
        '
        Me.ZoomInButton.Caption = "&Disk Map"
        Me.ZoomInButton.Id = 16
        Me.ZoomInButton.Name = "BarButtonItem12"
        '
        'ZoomOutButton
        '
        Me.ZoomOutButton.Caption = "&Reports"
        Me.ZoomOutButton.Id = 17
        Me.ZoomOutButton.Name = "BarButtonItem25"
        '
        'NextButton
        '
        Me.NextButton.Caption = "&Stats"
        Me.NextButton.Id = 18
        Me.NextButton.Name = "BarButtonItem26"
        '
        'PreviousButton
        '
        Me.PreviousButton.Caption = "&Logfiles"
        Me.PreviousButton.Id = 19
        Me.PreviousButton.Name = "BarButtonItem13"
        '
        'StopButton
        '
        Me.StopButton.Caption = "&View Report"
        Me.StopButton.Id = 27
        Me.StopButton.Name = "BarButtonItem23"
        '
        'ContinueButton
        '
        Me.ContinueButton.Caption = "Enable Advanced Options"
        Me.ContinueButton.Id = 34
        Me.ContinueButton.Name = "BarButtonItem42"
        Me.ContinueButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'PauseButton
        '
        Me.PauseButton.Caption = "Disable Advanced Options"
        Me.PauseButton.Id = 35
        Me.PauseButton.Name = "BarButtonItem43"
        Me.PauseButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StartButton
        '
        Me.StartButton.Caption = "Disable Window Resize"
        Me.StartButton.Id = 36
        Me.StartButton.Name = "BarButtonItem44"
        Me.StartButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ExitButton
        '
        Me.ExitButton.Caption = "Enable Window Resize"
        Me.ExitButton.Id = 37
        Me.ExitButton.Name = "BarButtonItem45"
        Me.ExitButton.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'AboutButton
        '
        Me.AboutButton.Caption = "Ready"
        Me.AboutButton.Id = 42
        Me.AboutButton.Name = "BarButtonItem49"
        '
        'ContactButton
        '
        Me.ContactButton.Caption = "Serial Number:"
        Me.ContactButton.Id = 43
        Me.ContactButton.Name = "BarButtonItem50"
        '
        'VersionItem
        '
        Me.VersionItem.Caption = "0xx10011"
        Me.VersionItem.Id = 48
        Me.VersionItem.Name = "BarStaticItem3"
        Me.VersionItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ZoomItem
        '
        Me.ZoomItem.Edit = Me.ZoomSpinEdit
        Me.ZoomItem.Id = 49
        Me.ZoomItem.Name = "BarEditItem2"
        '
        'ZoomSpinEdit
        '
        Me.ZoomSpinEdit.AutoHeight = False
        Me.ZoomSpinEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ZoomSpinEdit.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ZoomSpinEdit.Name = "RepositoryItemSpinEdit1"
        '
        'ReadOnlyItem
        '
        Me.ReadOnlyItem.Caption = "BarCheckItem3"
        Me.ReadOnlyItem.Checked = True
        Me.ReadOnlyItem.Id = 50
        Me.ReadOnlyItem.Name = "BarCheckItem3"
        '
        'LogoPicture
        '
        Me.LogoPicture.EditValue = ImageResources.MAIN_CENTER_LOGO_PNG
        Me.LogoPicture.Location = New System.Drawing.Point(0, 64)
        Me.LogoPicture.Name = "PictureEdit1"
        Me.LogoPicture.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LogoPicture.Properties.Appearance.Options.UseBackColor = True
        Me.LogoPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LogoPicture.Size = New System.Drawing.Size(192, 203)
        Me.LogoPicture.TabIndex = 121
        '
        'ContentBrowser
        '
        Me.ContentBrowser.AllowWebBrowserDrop = False
        Me.ContentBrowser.IsWebBrowserContextMenuEnabled = False
        Me.ContentBrowser.Location = New System.Drawing.Point(449, 386)
        Me.ContentBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ContentBrowser.Name = "btn_analyze"
        Me.ContentBrowser.ScriptErrorsSuppressed = True
        Me.ContentBrowser.ScrollBarsEnabled = False
        Me.ContentBrowser.Size = New System.Drawing.Size(54, 50)
        Me.ContentBrowser.TabIndex = 161
        Me.ContentBrowser.Visible = False
        '
        'IconBox
        '
        Me.IconBox.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.IconBox.Image = ImageResources.ERR_EXCLAMATION_PNG
        Me.IconBox.Location = New System.Drawing.Point(306, 415)
        Me.IconBox.Name = "PictureBox5"
        Me.IconBox.Size = New System.Drawing.Size(16, 16)
        Me.IconBox.TabIndex = 160
        Me.IconBox.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.ForeColor = System.Drawing.Color.Gray
        Me.TitleLabel.Location = New System.Drawing.Point(243, 417)
        Me.TitleLabel.Name = "Label6"
        Me.TitleLabel.Size = New System.Drawing.Size(57, 13)
        Me.TitleLabel.TabIndex = 159
        Me.TitleLabel.Text = "Operation"
        '
        'ConfirmButton
        '
        Me.ConfirmButton.Location = New System.Drawing.Point(333, 410)
        Me.ConfirmButton.LookAndFeel.SkinName = "Blue"
        Me.ConfirmButton.Name = "btn_backup_restore"
        Me.ConfirmButton.Size = New System.Drawing.Size(116, 27)
        Me.ConfirmButton.TabIndex = 157
        Me.ConfirmButton.Text = "Backup/Restore"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(516, 410)
        Me.CancelButton.LookAndFeel.SkinName = "Blue"
        Me.CancelButton.Name = "btn_defragment"
        Me.CancelButton.Size = New System.Drawing.Size(91, 27)
        Me.CancelButton.TabIndex = 158
        Me.CancelButton.Text = "Defragment"
        '
        'HelpLink
        '
        Me.HelpLink.AutoSize = True
        Me.HelpLink.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpLink.ForeColor = System.Drawing.Color.SteelBlue
        Me.HelpLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.HelpLink.LinkColor = System.Drawing.Color.Green
        Me.HelpLink.Location = New System.Drawing.Point(32, 376)
        Me.HelpLink.Name = "LinkLabel1"
        Me.HelpLink.Size = New System.Drawing.Size(80, 14)
        Me.HelpLink.TabIndex = 164
        Me.HelpLink.TabStop = True
        Me.HelpLink.Text = "Optimize PC"
        Me.HelpLink.Visible = False
        '
        'SupportLink
        '
        Me.SupportLink.AutoSize = True
        Me.SupportLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportLink.ForeColor = System.Drawing.Color.SteelBlue
        Me.SupportLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SupportLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.SupportLink.Location = New System.Drawing.Point(32, 321)
        Me.SupportLink.Name = "LinkLabel2"
        Me.SupportLink.Size = New System.Drawing.Size(119, 14)
        Me.SupportLink.TabIndex = 163
        Me.SupportLink.TabStop = True
        Me.SupportLink.Text = "Restore System Files"
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteLink.ForeColor = System.Drawing.Color.SteelBlue
        Me.WebsiteLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WebsiteLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.WebsiteLink.Location = New System.Drawing.Point(32, 288)
        Me.WebsiteLink.Name = "LinkLabel4"
        Me.WebsiteLink.Size = New System.Drawing.Size(108, 14)
        Me.WebsiteLink.TabIndex = 162
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "Restore Win.Registry"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeaderPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HeaderPanel.Appearance.Options.UseBackColor = True
        Me.HeaderPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HeaderPanel.Controls.Add(Me.AutoStartCheck)
        Me.HeaderPanel.Controls.Add(Me.TitleLabel2)
        Me.HeaderPanel.Controls.Add(Me.ContactLink)
        Me.HeaderPanel.Controls.Add(Me.LogoImage)
        Me.HeaderPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HeaderPanel.Location = New System.Drawing.Point(203, 198)
        Me.HeaderPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.HeaderPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.HeaderPanel.Name = "PanelControl3"
        Me.HeaderPanel.Size = New System.Drawing.Size(410, 80)
        Me.HeaderPanel.TabIndex = 165
        '
        'AutoStartCheck
        '
        Me.AutoStartCheck.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", My.MySettings.Default, "bar_misabex_registerdefrag_setstandard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AutoStartCheck.EditValue = True
        Me.AutoStartCheck.Location = New System.Drawing.Point(78, 17)
        Me.AutoStartCheck.Name = "CheckEdit1"
        Me.AutoStartCheck.Properties.Caption = ""
        Me.AutoStartCheck.Size = New System.Drawing.Size(18, 18)
        Me.AutoStartCheck.TabIndex = 167
        '
        'TitleLabel2
        '
        Me.TitleLabel2.AutoSize = True
        Me.TitleLabel2.ForeColor = System.Drawing.Color.Gray
        Me.TitleLabel2.Location = New System.Drawing.Point(85, 42)
        Me.TitleLabel2.Name = "Label8"
        Me.TitleLabel2.Size = New System.Drawing.Size(312, 13)
        Me.TitleLabel2.TabIndex = 80
        Me.TitleLabel2.Text = "Backup your Windows Registry (recommended before defragmentation)"
        '
        'ContactLink
        '
        Me.ContactLink.AutoSize = True
        Me.ContactLink.BackColor = System.Drawing.Color.Transparent
        Me.ContactLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ContactLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.ContactLink.Location = New System.Drawing.Point(96, 17)
        Me.ContactLink.Name = "LinkLabel7"
        Me.ContactLink.Size = New System.Drawing.Size(221, 18)
        Me.ContactLink.TabIndex = 53
        Me.ContactLink.TabStop = True
        Me.ContactLink.Text = "Full backup before defrag"
        '
        'LogoImage
        '
        Me.LogoImage.BackColor = System.Drawing.Color.Transparent
        Me.LogoImage.Image = ImageResources.WIN_SETUP_PNG
        Me.LogoImage.Location = New System.Drawing.Point(5, 8)
        Me.LogoImage.Name = "PictureBox8"
        Me.LogoImage.Size = New System.Drawing.Size(65, 65)
        Me.LogoImage.TabIndex = 6
        Me.LogoImage.TabStop = False
        '
        'FooterPanel
        '
        Me.FooterPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FooterPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.FooterPanel.Appearance.Options.UseBackColor = True
        Me.FooterPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FooterPanel.Controls.Add(Me.MinimizeToTrayCheck)
        Me.FooterPanel.Controls.Add(Me.StatusLabel)
        Me.FooterPanel.Controls.Add(Me.ReleaseNotesLink)
        Me.FooterPanel.Controls.Add(Me.BannerImage)
        Me.FooterPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FooterPanel.Location = New System.Drawing.Point(203, 101)
        Me.FooterPanel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.FooterPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FooterPanel.Name = "PanelControl4"
        Me.FooterPanel.Size = New System.Drawing.Size(410, 80)
        Me.FooterPanel.TabIndex = 166
        '
        'MinimizeToTrayCheck
        '
        Me.MinimizeToTrayCheck.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", My.MySettings.Default, "bar_defragwindows_registry_backup_full", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MinimizeToTrayCheck.EditValue = True
        Me.MinimizeToTrayCheck.Location = New System.Drawing.Point(78, 17)
        Me.MinimizeToTrayCheck.Name = "CheckEdit2"
        Me.MinimizeToTrayCheck.Properties.Caption = ""
        Me.MinimizeToTrayCheck.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeToTrayCheck.TabIndex = 168
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.ForeColor = System.Drawing.Color.Gray
        Me.StatusLabel.Location = New System.Drawing.Point(85, 42)
        Me.StatusLabel.Name = "Label9"
        Me.StatusLabel.Size = New System.Drawing.Size(312, 13)
        Me.StatusLabel.TabIndex = 81
        Me.StatusLabel.Text = "Backup your Windows Registry (recommended before defragmentation)"
        '
        'ReleaseNotesLink
        '
        Me.ReleaseNotesLink.AutoSize = True
        Me.ReleaseNotesLink.BackColor = System.Drawing.Color.Transparent
        Me.ReleaseNotesLink.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReleaseNotesLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ReleaseNotesLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.ReleaseNotesLink.Location = New System.Drawing.Point(96, 17)
        Me.ReleaseNotesLink.Name = "LinkLabel8"
        Me.ReleaseNotesLink.Size = New System.Drawing.Size(264, 18)
        Me.ReleaseNotesLink.TabIndex = 54
        Me.ReleaseNotesLink.TabStop = True
        Me.ReleaseNotesLink.Text = "Backup your Windows Registry"
        '
        'BannerImage
        '
        Me.BannerImage.BackColor = System.Drawing.Color.Transparent
        Me.BannerImage.Image = ImageResources.WIN_REGISTRY_SETTINGS_PNG
        Me.BannerImage.Location = New System.Drawing.Point(5, 8)
        Me.BannerImage.Name = "PictureBox9"
        Me.BannerImage.Size = New System.Drawing.Size(65, 65)
        Me.BannerImage.TabIndex = 6
        Me.BannerImage.TabStop = False
        '
        'AppLookAndFeel
        '
        Me.AppLookAndFeel.LookAndFeel.SkinName = "Black"
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayMenu
        Me.TrayIcon.Text = "Drive Management"
        Me.TrayIcon.Visible = True
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowMenuItem, Me.FirstSeparator, Me.SettingsMenuItem2, Me.ExportMenuItem, Me.ToolsSeparator, Me.LogMenuItem, Me.LogSeparator, Me.ClearMenuItem})
        Me.TrayMenu.Name = "cmi"
        Me.TrayMenu.Size = New System.Drawing.Size(193, 132)
        '
        'ShowMenuItem
        '
        Me.ShowMenuItem.Name = "cmi_open"
        Me.ShowMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ShowMenuItem.Text = "Open Drive Management"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "ToolStripSeparator1"
        Me.FirstSeparator.Size = New System.Drawing.Size(189, 6)
        '
        'SettingsMenuItem2
        '
        Me.SettingsMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem2, Me.AfterAboutSeparator, Me.HelpMenuItem2, Me.UpdateMenuItem2, Me.BeforeExitSeparator, Me.ExitMenuItem2, Me.TrailingSeparator, Me.FileMenuItem, Me.SaveMenuItem, Me.FileSeparator, Me.PrintMenuItem})
        Me.SettingsMenuItem2.Name = "cmi_defrag"
        Me.SettingsMenuItem2.Size = New System.Drawing.Size(192, 22)
        Me.SettingsMenuItem2.Text = "Defrag"
        '
        'AboutMenuItem2
        '
        Me.AboutMenuItem2.Image = ImageResources.MENU_HELP_HELP_PNG
        Me.AboutMenuItem2.Name = "cmi_defrag_all"
        Me.AboutMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.AboutMenuItem2.Text = "Defrag All System Volumes"
        '
        'AfterAboutSeparator
        '
        Me.AfterAboutSeparator.Name = "ToolStripSeparator2"
        Me.AfterAboutSeparator.Size = New System.Drawing.Size(178, 6)
        '
        'HelpMenuItem2
        '
        Me.HelpMenuItem2.Name = "cmi_report_create"
        Me.HelpMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.HelpMenuItem2.Text = "Create Defrag Report"
        Me.HelpMenuItem2.Visible = False
        '
        'UpdateMenuItem2
        '
        Me.UpdateMenuItem2.Name = "cmi_report_email"
        Me.UpdateMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.UpdateMenuItem2.Text = "Email Defrag Report"
        Me.UpdateMenuItem2.Visible = False
        '
        'BeforeExitSeparator
        '
        Me.BeforeExitSeparator.Name = "ToolStripSeparator8"
        Me.BeforeExitSeparator.Size = New System.Drawing.Size(178, 6)
        Me.BeforeExitSeparator.Visible = False
        '
        'ExitMenuItem2
        '
        Me.ExitMenuItem2.Name = "cmi_report_settings_email_expand"
        Me.ExitMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ExitMenuItem2.Text = "Defrag Report Settings"
        '
        'TrailingSeparator
        '
        Me.TrailingSeparator.Name = "ToolStripSeparator4"
        Me.TrailingSeparator.Size = New System.Drawing.Size(178, 6)
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Name = "cmi_i"
        Me.FileMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.FileMenuItem.Text = "System Defrag Report"
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Name = "cmi_i_settings"
        Me.SaveMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SaveMenuItem.Text = "Settings"
        '
        'FileSeparator
        '
        Me.FileSeparator.Name = "ToolStripSeparator5"
        Me.FileSeparator.Size = New System.Drawing.Size(178, 6)
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Image = ImageResources.MENU_DEFRAG_BACKUP_PNG
        Me.PrintMenuItem.Name = "cmi_defrag_options"
        Me.PrintMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrintMenuItem.Text = "Defrag Options"
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitMenuItem, Me.OptionsMenuItem, Me.ExitSeparator, Me.HelpMenuItem, Me.AboutMenuItem, Me.ContentsMenuItem, Me.SettingsMenuItem, Me.HelpSeparator, Me.UpdateMenuItem, Me.ToolsMenuItem})
        Me.ExportMenuItem.Name = "cmi_help"
        Me.ExportMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ExportMenuItem.Text = "Help and Support"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Image = ImageResources.MENU_DEFRAG_BACKUP_PNG
        Me.ExitMenuItem.Name = "cmi_i_settings_autoanalyze"
        Me.ExitMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ExitMenuItem.Text = "Stay on Top"
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.Image = ImageResources.MENU_DEFRAG_RESTORE_PNG
        Me.OptionsMenuItem.Name = "cmi_i_settings_reboot"
        Me.OptionsMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OptionsMenuItem.Text = "Minimize to Tray"
        '
        'ExitSeparator
        '
        Me.ExitSeparator.Name = "ToolStripSeparator7"
        Me.ExitSeparator.Size = New System.Drawing.Size(219, 6)
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Image = ImageResources.MENU_DEFRAG_DELETE_PNG
        Me.HelpMenuItem.Name = "cmi_i_settings_ontop"
        Me.HelpMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.HelpMenuItem.Text = "Maximize Window on Startup"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Image = ImageResources.MENU_DEFRAG_OPTIONS_PNG
        Me.AboutMenuItem.Name = "cmi_help_topics"
        Me.AboutMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AboutMenuItem.Text = "zaldeTec Website"
        '
        'ContentsMenuItem
        '
        Me.ContentsMenuItem.Enabled = False
        Me.ContentsMenuItem.Image = ImageResources.MENU_TOOLS_DEFRAG_PNG
        Me.ContentsMenuItem.Name = "cmi_i_settings_mintotray"
        Me.ContentsMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ContentsMenuItem.Text = "Launch on Startup"
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Image = ImageResources.MENU_DEFRAG_REPAIR_PNG
        Me.SettingsMenuItem.Name = "cmi_help_login"
        Me.SettingsMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SettingsMenuItem.Text = "Login to Registration Account..."
        Me.SettingsMenuItem.Visible = False
        '
        'HelpSeparator
        '
        Me.HelpSeparator.Name = "ToolStripSeparator9"
        Me.HelpSeparator.Size = New System.Drawing.Size(219, 6)
        '
        'UpdateMenuItem
        '
        Me.UpdateMenuItem.Image = ImageResources.MENU_DEFRAG_AUTO_PNG
        Me.UpdateMenuItem.Name = "cmi_help_register"
        Me.UpdateMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.UpdateMenuItem.Text = "zaldeTec Customer Control Panel"
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.Image = ImageResources.MENU_FILE_EXIT_PNG
        Me.ToolsMenuItem.Name = "cmi_help_support"
        Me.ToolsMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ToolsMenuItem.Text = "License Information"
        '
        'ToolsSeparator
        '
        Me.ToolsSeparator.Name = "ToolStripSeparator6"
        Me.ToolsSeparator.Size = New System.Drawing.Size(189, 6)
        '
        'LogMenuItem
        '
        Me.LogMenuItem.Name = "cmi_help_credits"
        Me.LogMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LogMenuItem.Text = "Credits"
        '
        'LogSeparator
        '
        Me.LogSeparator.Name = "ToolStripSeparator3"
        Me.LogSeparator.Size = New System.Drawing.Size(189, 6)
        '
        'ClearMenuItem
        '
        Me.ClearMenuItem.Image = ImageResources.MENU_FILE_EXPORT_PNG
        Me.ClearMenuItem.Name = "cmi_help_about"
        Me.ClearMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ClearMenuItem.Text = "About zaldeTec™"
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.StatusLabel2.Appearance.Options.UseForeColor = True
        Me.StatusLabel2.Location = New System.Drawing.Point(7, 433)
        Me.StatusLabel2.Name = "LabelControl1"
        Me.StatusLabel2.Size = New System.Drawing.Size(68, 13)
        Me.StatusLabel2.TabIndex = 167
        Me.StatusLabel2.Text = "Disk Selection:"
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.ProgressLabel.Appearance.Options.UseForeColor = True
        Me.ProgressLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ProgressLabel.Location = New System.Drawing.Point(206, 332)
        Me.ProgressLabel.Name = "LabelControl3"
        Me.ProgressLabel.Size = New System.Drawing.Size(410, 13)
        Me.ProgressLabel.TabIndex = 171
        Me.ProgressLabel.Text = "Waiting for your request"
        Me.ProgressLabel.Visible = False
        '
        'SubProgressBar
        '
        Me.SubProgressBar.Location = New System.Drawing.Point(206, 308)
        Me.SubProgressBar.Name = "UltraProgressBar3"
        Me.SubProgressBar.Size = New System.Drawing.Size(410, 18)
        Me.SubProgressBar.TabIndex = 168
        Me.SubProgressBar.Value = 55
        Me.SubProgressBar.Visible = False
        '
        'MainProgressBar
        '
        Me.MainProgressBar.Location = New System.Drawing.Point(206, 353)
        Me.MainProgressBar.Maximum = 6
        Me.MainProgressBar.Name = "UltraProgressBar4"
        Me.MainProgressBar.Size = New System.Drawing.Size(410, 18)
        Me.MainProgressBar.Step = 1
        Me.MainProgressBar.TabIndex = 169
        Me.MainProgressBar.Visible = False
        '
        'DetailLabel
        '
        Me.DetailLabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DetailLabel.Appearance.Options.UseForeColor = True
        Me.DetailLabel.Location = New System.Drawing.Point(206, 289)
        Me.DetailLabel.Name = "LabelControl5"
        Me.DetailLabel.Size = New System.Drawing.Size(72, 13)
        Me.DetailLabel.TabIndex = 170
        Me.DetailLabel.Text = "Defrag Progress"
        Me.DetailLabel.Visible = False
        '
        'VersionLabel
        '
        Me.VersionLabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.VersionLabel.Appearance.Options.UseForeColor = True
        Me.VersionLabel.Location = New System.Drawing.Point(206, 377)
        Me.VersionLabel.Name = "LabelControl21"
        Me.VersionLabel.Size = New System.Drawing.Size(57, 13)
        Me.VersionLabel.TabIndex = 172
        Me.VersionLabel.Text = "Capacity in"
        Me.VersionLabel.Visible = False
        '
        'TitleLabel3
        '
        Me.TitleLabel3.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.TitleLabel3.Appearance.Options.UseForeColor = True
        Me.TitleLabel3.Location = New System.Drawing.Point(279, 377)
        Me.TitleLabel3.Name = "LabelControl20"
        Me.TitleLabel3.Size = New System.Drawing.Size(6, 13)
        Me.TitleLabel3.TabIndex = 173
        Me.TitleLabel3.Text = "0"
        Me.TitleLabel3.Visible = False
        '
        'WebsiteLabel
        '
        Me.WebsiteLabel.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.WebsiteLabel.Appearance.Options.UseForeColor = True
        Me.WebsiteLabel.Location = New System.Drawing.Point(506, 377)
        Me.WebsiteLabel.Name = "LabelControl24"
        Me.WebsiteLabel.Size = New System.Drawing.Size(6, 13)
        Me.WebsiteLabel.TabIndex = 174
        Me.WebsiteLabel.Text = "0"
        Me.WebsiteLabel.Visible = False
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CopyrightLabel.Appearance.Options.UseForeColor = True
        Me.CopyrightLabel.Location = New System.Drawing.Point(417, 377)
        Me.CopyrightLabel.Name = "LabelControl23"
        Me.CopyrightLabel.Size = New System.Drawing.Size(62, 13)
        Me.CopyrightLabel.TabIndex = 175
        Me.CopyrightLabel.Text = "Files fixed:"
        Me.CopyrightLabel.Visible = False
        '
        'CountLabel
        '
        Me.CountLabel.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CountLabel.Appearance.Options.UseForeColor = True
        Me.CountLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.CountLabel.Location = New System.Drawing.Point(291, 289)
        Me.CountLabel.Name = "LabelControl4"
        Me.CountLabel.Size = New System.Drawing.Size(325, 13)
        Me.CountLabel.TabIndex = 176
        Me.CountLabel.Visible = False
        '
        'InfoLabel
        '
        Me.InfoLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InfoLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.InfoLabel.Appearance.Options.UseBackColor = True
        Me.InfoLabel.Appearance.Options.UseForeColor = True
        Me.InfoLabel.Location = New System.Drawing.Point(51, 393)
        Me.InfoLabel.Name = "LabelControl6"
        Me.InfoLabel.Size = New System.Drawing.Size(89, 13)
        Me.InfoLabel.TabIndex = 177
        Me.InfoLabel.Text = "End User License"
        Me.InfoLabel.Visible = False
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 474)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.CountLabel)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.WebsiteLabel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.TitleLabel3)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.ProgressLabel)
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.SubProgressBar)
        Me.Controls.Add(Me.MainProgressBar)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.HelpLink)
        Me.Controls.Add(Me.SupportLink)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.ContentBrowser)
        Me.Controls.Add(Me.IconBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.LogoPicture)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Controls.Add(Me.TopDock)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "form_position", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = Global.My.MySettings.Default.form_position
        Me.LookAndFeel.SkinName = "Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(631, 502)
        Me.MinimumSize = New System.Drawing.Size(627, 502)
        Me.Name = "jalnemex_gui_main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "zaldeTec™ Drive Management"
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.MenuManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressRepository, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomSpinEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        CType(Me.AutoStartCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FooterPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FooterPanel.ResumeLayout(False)
        Me.FooterPanel.PerformLayout()
        CType(Me.MinimizeToTrayCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BannerImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrayMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
