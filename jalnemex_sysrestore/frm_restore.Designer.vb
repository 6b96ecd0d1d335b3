<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_restore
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_restore))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.bar_main_file = New DevExpress.XtraBars.BarSubItem
        Me.bar_main_file_recovery = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_file_layerspy = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_file_registration = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_file_exit = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools = New DevExpress.XtraBars.BarSubItem
        Me.bar_main_tools_controlcenter = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_oneclick = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_memoryoptimize = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_regoptimizer = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_diskdefrag = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_internetoptimize = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_tools_recovery = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_settings = New DevExpress.XtraBars.BarSubItem
        Me.bar_main_settings_ontop = New DevExpress.XtraBars.BarCheckItem
        Me.bar_main_settings_moresettings = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help = New DevExpress.XtraBars.BarSubItem
        Me.bar_main_help_help = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_register = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_purchase = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_checkupdates = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_homepage = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_onlinesupport = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_help_about = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.bar_main_settings_snapto = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_settings_alwaysontop = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_settings_alwayshidetask = New DevExpress.XtraBars.BarButtonItem
        Me.bar_main_settings_hidetaskminimized = New DevExpress.XtraBars.BarButtonItem
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.main_picture_banner = New System.Windows.Forms.PictureBox
        Me.main_picture_logo = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.ListView1 = New ComponentOwl.BetterListView.BetterListView
        Me.BetterListViewColumnHeader1 = New ComponentOwl.BetterListView.BetterListViewColumnHeader
        Me.BetterListViewColumnHeader2 = New ComponentOwl.BetterListView.BetterListViewColumnHeader
        Me.BetterListViewGroup1 = New ComponentOwl.BetterListView.BetterListViewGroup
        Me.BetterListViewGroup2 = New ComponentOwl.BetterListView.BetterListViewGroup
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.main_picture_banner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.main_picture_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ListView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bar_main_file, Me.bar_main_tools, Me.bar_main_settings, Me.bar_main_help, Me.bar_main_file_recovery, Me.bar_main_file_registration, Me.bar_main_file_exit, Me.bar_main_tools_oneclick, Me.bar_main_tools_regoptimizer, Me.bar_main_tools_controlcenter, Me.bar_main_tools_diskdefrag, Me.bar_main_tools_memoryoptimize, Me.bar_main_tools_internetoptimize, Me.bar_main_tools_recovery, Me.bar_main_settings_snapto, Me.bar_main_settings_alwaysontop, Me.bar_main_settings_alwayshidetask, Me.bar_main_settings_hidetaskminimized, Me.bar_main_settings_ontop, Me.bar_main_help_help, Me.bar_main_help_register, Me.bar_main_help_purchase, Me.bar_main_help_checkupdates, Me.bar_main_help_homepage, Me.bar_main_help_onlinesupport, Me.bar_main_help_about, Me.bar_main_settings_moresettings, Me.bar_main_file_layerspy, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 39
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(81, 165)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_file), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.bar_main_settings, False), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'bar_main_file
        '
        Me.bar_main_file.Caption = "&File"
        Me.bar_main_file.Id = 0
        Me.bar_main_file.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_file_recovery), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_file_layerspy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_file_registration), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_file_exit, True)})
        Me.bar_main_file.Name = "bar_main_file"
        '
        'bar_main_file_recovery
        '
        Me.bar_main_file_recovery.Caption = "Recovery &Wizard"
        Me.bar_main_file_recovery.Id = 6
        Me.bar_main_file_recovery.Name = "bar_main_file_recovery"
        Me.bar_main_file_recovery.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_file_layerspy
        '
        Me.bar_main_file_layerspy.Caption = "&Layer Spy Monitor"
        Me.bar_main_file_layerspy.Glyph = My.Resources.Resources.main_x16_layerspy
        Me.bar_main_file_layerspy.Id = 33
        Me.bar_main_file_layerspy.Name = "bar_main_file_layerspy"
        '
        'bar_main_file_registration
        '
        Me.bar_main_file_registration.Caption = "Enter &Registration"
        Me.bar_main_file_registration.Glyph = My.Resources.Resources.unlock
        Me.bar_main_file_registration.Id = 7
        Me.bar_main_file_registration.Name = "bar_main_file_registration"
        '
        'bar_main_file_exit
        '
        Me.bar_main_file_exit.Caption = "&Exit"
        Me.bar_main_file_exit.Glyph = My.Resources.Resources.res_16_close
        Me.bar_main_file_exit.Id = 8
        Me.bar_main_file_exit.Name = "bar_main_file_exit"
        '
        'bar_main_tools
        '
        Me.bar_main_tools.Caption = "&Other Tools"
        Me.bar_main_tools.Id = 2
        Me.bar_main_tools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_controlcenter), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_oneclick), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_memoryoptimize, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_regoptimizer), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_diskdefrag), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_internetoptimize, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_tools_recovery)})
        Me.bar_main_tools.Name = "bar_main_tools"
        '
        'bar_main_tools_controlcenter
        '
        Me.bar_main_tools_controlcenter.Caption = "&Start Center"
        Me.bar_main_tools_controlcenter.Glyph = My.Resources.Resources.jalnemex6_16
        Me.bar_main_tools_controlcenter.Id = 11
        Me.bar_main_tools_controlcenter.Name = "bar_main_tools_controlcenter"
        '
        'bar_main_tools_oneclick
        '
        Me.bar_main_tools_oneclick.Caption = "&One-Click Maintenance"
        Me.bar_main_tools_oneclick.Glyph = My.Resources.Resources.res_16_oneclick
        Me.bar_main_tools_oneclick.Id = 9
        Me.bar_main_tools_oneclick.Name = "bar_main_tools_oneclick"
        '
        'bar_main_tools_memoryoptimize
        '
        Me.bar_main_tools_memoryoptimize.Caption = "System and &Registry Repair"
        Me.bar_main_tools_memoryoptimize.Glyph = My.Resources.Resources.res_16_winrepair
        Me.bar_main_tools_memoryoptimize.Id = 13
        Me.bar_main_tools_memoryoptimize.Name = "bar_main_tools_memoryoptimize"
        '
        'bar_main_tools_regoptimizer
        '
        Me.bar_main_tools_regoptimizer.Caption = "Registry &Optimizer and Defrag"
        Me.bar_main_tools_regoptimizer.Glyph = My.Resources.Resources.res_16_regopt
        Me.bar_main_tools_regoptimizer.Id = 10
        Me.bar_main_tools_regoptimizer.Name = "bar_main_tools_regoptimizer"
        '
        'bar_main_tools_diskdefrag
        '
        Me.bar_main_tools_diskdefrag.Caption = "&Hard Drive Defragment"
        Me.bar_main_tools_diskdefrag.Glyph = My.Resources.Resources.res_16_defrag
        Me.bar_main_tools_diskdefrag.Id = 12
        Me.bar_main_tools_diskdefrag.Name = "bar_main_tools_diskdefrag"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Startup &Program Manager"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.res_16_startupmgr
        Me.BarButtonItem1.Id = 37
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'bar_main_tools_internetoptimize
        '
        Me.bar_main_tools_internetoptimize.Caption = "Registry &Editor"
        Me.bar_main_tools_internetoptimize.Glyph = My.Resources.Resources.res_16x16_regedit
        Me.bar_main_tools_internetoptimize.Id = 14
        Me.bar_main_tools_internetoptimize.Name = "bar_main_tools_internetoptimize"
        '
        'bar_main_tools_recovery
        '
        Me.bar_main_tools_recovery.Caption = "Recovery &Wizard"
        Me.bar_main_tools_recovery.Enabled = False
        Me.bar_main_tools_recovery.Glyph = My.Resources.Resources.res_16x16_diskrepair
        Me.bar_main_tools_recovery.Id = 15
        Me.bar_main_tools_recovery.Name = "bar_main_tools_recovery"
        '
        'bar_main_settings
        '
        Me.bar_main_settings.Caption = "&Settings"
        Me.bar_main_settings.Id = 3
        Me.bar_main_settings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_settings_ontop, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_settings_moresettings, True)})
        Me.bar_main_settings.Name = "bar_main_settings"
        Me.bar_main_settings.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_settings_ontop
        '
        Me.bar_main_settings_ontop.Caption = "&Always on Top"
        Me.bar_main_settings_ontop.Id = 21
        Me.bar_main_settings_ontop.Name = "bar_main_settings_ontop"
        '
        'bar_main_settings_moresettings
        '
        Me.bar_main_settings_moresettings.Caption = "More Settings"
        Me.bar_main_settings_moresettings.Id = 31
        Me.bar_main_settings_moresettings.Name = "bar_main_settings_moresettings"
        Me.bar_main_settings_moresettings.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_help
        '
        Me.bar_main_help.Caption = "&Help"
        Me.bar_main_help.Id = 4
        Me.bar_main_help.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_help), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_register, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_purchase), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_checkupdates, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_homepage, True), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_onlinesupport), New DevExpress.XtraBars.LinkPersistInfo(Me.bar_main_help_about, True)})
        Me.bar_main_help.Name = "bar_main_help"
        '
        'bar_main_help_help
        '
        Me.bar_main_help_help.Caption = "&Help Contents"
        Me.bar_main_help_help.Glyph = My.Resources.Resources.res_16x16_help_round
        Me.bar_main_help_help.Id = 24
        Me.bar_main_help_help.Name = "bar_main_help_help"
        '
        'bar_main_help_register
        '
        Me.bar_main_help_register.Caption = "&Enter Registration"
        Me.bar_main_help_register.Glyph = My.Resources.Resources.unlock
        Me.bar_main_help_register.Id = 25
        Me.bar_main_help_register.Name = "bar_main_help_register"
        Me.bar_main_help_register.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_help_purchase
        '
        Me.bar_main_help_purchase.Caption = "&Purchase"
        Me.bar_main_help_purchase.Id = 26
        Me.bar_main_help_purchase.Name = "bar_main_help_purchase"
        Me.bar_main_help_purchase.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_help_checkupdates
        '
        Me.bar_main_help_checkupdates.Caption = "&Check for Updates"
        Me.bar_main_help_checkupdates.Id = 27
        Me.bar_main_help_checkupdates.Name = "bar_main_help_checkupdates"
        Me.bar_main_help_checkupdates.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bar_main_help_homepage
        '
        Me.bar_main_help_homepage.Caption = "&Homepage"
        Me.bar_main_help_homepage.Id = 28
        Me.bar_main_help_homepage.Name = "bar_main_help_homepage"
        '
        'bar_main_help_onlinesupport
        '
        Me.bar_main_help_onlinesupport.Caption = "&Online Support"
        Me.bar_main_help_onlinesupport.Id = 29
        Me.bar_main_help_onlinesupport.Name = "bar_main_help_onlinesupport"
        '
        'bar_main_help_about
        '
        Me.bar_main_help_about.Caption = "&About"
        Me.bar_main_help_about.Glyph = My.Resources.Resources.jalnemex6_16
        Me.bar_main_help_about.Id = 30
        Me.bar_main_help_about.Name = "bar_main_help_about"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem2.Caption = "Homepage"
        Me.BarButtonItem2.Id = 38
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem1.Caption = "Select a Backup Point and click Restore Backup"
        Me.BarStaticItem1.Id = 34
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Width = 32
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem2.Id = 36
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'bar_main_settings_snapto
        '
        Me.bar_main_settings_snapto.Caption = "&Snap to Edge"
        Me.bar_main_settings_snapto.Id = 16
        Me.bar_main_settings_snapto.Name = "bar_main_settings_snapto"
        '
        'bar_main_settings_alwaysontop
        '
        Me.bar_main_settings_alwaysontop.Caption = "&Always on Top"
        Me.bar_main_settings_alwaysontop.Id = 17
        Me.bar_main_settings_alwaysontop.Name = "bar_main_settings_alwaysontop"
        '
        'bar_main_settings_alwayshidetask
        '
        Me.bar_main_settings_alwayshidetask.Caption = "Always Hide &Taskbar"
        Me.bar_main_settings_alwayshidetask.Id = 18
        Me.bar_main_settings_alwayshidetask.Name = "bar_main_settings_alwayshidetask"
        '
        'bar_main_settings_hidetaskminimized
        '
        Me.bar_main_settings_hidetaskminimized.Caption = "Hide Taskbar When &Minimized"
        Me.bar_main_settings_hidetaskminimized.Id = 19
        Me.bar_main_settings_hidetaskminimized.Name = "bar_main_settings_hidetaskminimized"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel3.Location = New System.Drawing.Point(576, 46)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(51, 14)
        Me.LinkLabel3.TabIndex = 148
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Help Me"
        '
        'main_picture_banner
        '
        Me.main_picture_banner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.main_picture_banner.Image = My.Resources.Resources.control_center_top2
        Me.main_picture_banner.Location = New System.Drawing.Point(0, 25)
        Me.main_picture_banner.Name = "main_picture_banner"
        Me.main_picture_banner.Size = New System.Drawing.Size(656, 57)
        Me.main_picture_banner.TabIndex = 147
        Me.main_picture_banner.TabStop = False
        '
        'main_picture_logo
        '
        Me.main_picture_logo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.main_picture_logo.Image = My.Resources.Resources._1340074188_Windows
        Me.main_picture_logo.Location = New System.Drawing.Point(12, 67)
        Me.main_picture_logo.Name = "main_picture_logo"
        Me.main_picture_logo.Size = New System.Drawing.Size(138, 141)
        Me.main_picture_logo.TabIndex = 149
        Me.main_picture_logo.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel1.Location = New System.Drawing.Point(23, 238)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(125, 14)
        Me.LinkLabel1.TabIndex = 150
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Create a New Backup"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ListView1)
        Me.PanelControl1.Location = New System.Drawing.Point(183, 116)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(461, 291)
        Me.PanelControl1.TabIndex = 152
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New Object() {Me.BetterListViewColumnHeader1, Me.BetterListViewColumnHeader2})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.GroupItemCheck = False
        Me.ListView1.Groups.AddRange(New Object() {Me.BetterListViewGroup1, Me.BetterListViewGroup2})
        Me.ListView1.ImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(2, 2)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowDefaultGroupHeader = False
        Me.ListView1.ShowGroups = True
        Me.ListView1.Size = New System.Drawing.Size(457, 287)
        Me.ListView1.TabIndex = 153
        '
        'BetterListViewColumnHeader1
        '
        Me.BetterListViewColumnHeader1.Name = "BetterListViewColumnHeader1"
        Me.BetterListViewColumnHeader1.Text = "Backup Title"
        Me.BetterListViewColumnHeader1.Width = 204
        '
        'BetterListViewColumnHeader2
        '
        Me.BetterListViewColumnHeader2.Name = "BetterListViewColumnHeader2"
        Me.BetterListViewColumnHeader2.Text = "Date Created"
        Me.BetterListViewColumnHeader2.Width = 180
        '
        'BetterListViewGroup1
        '
        Me.BetterListViewGroup1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.BetterListViewGroup1.Header = "XP Repair Pro Backups"
        Me.BetterListViewGroup1.HeaderAlignmentHorizontalImage = CType(5, ComponentOwl.BetterListView.BetterListViewImageAlignmentHorizontal)
        Me.BetterListViewGroup1.Image = My.Resources.Resources.res_32_jalnemex6
        Me.BetterListViewGroup1.Name = "BetterListViewGroup1"
        '
        'BetterListViewGroup2
        '
        Me.BetterListViewGroup2.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.BetterListViewGroup2.Header = "Other Backup Points"
        Me.BetterListViewGroup2.HeaderAlignmentHorizontalImage = CType(5, ComponentOwl.BetterListView.BetterListViewImageAlignmentHorizontal)
        Me.BetterListViewGroup2.Image = My.Resources.Resources._1337063926_windows
        Me.BetterListViewGroup2.Name = "BetterListViewGroup2"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "res_16_backup.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(182, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 13)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "Click on the backup that you want to restore and then select ""Restore Backup"""
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(534, 422)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(93, 28)
        Me.SimpleButton1.TabIndex = 154
        Me.SimpleButton1.Text = "Close"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(324, 422)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(108, 28)
        Me.SimpleButton2.TabIndex = 155
        Me.SimpleButton2.Text = "Restore Backup"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox2.Image = My.Resources.Resources.res_16_rightarrow_blue
        Me.PictureBox2.Location = New System.Drawing.Point(298, 429)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 157
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(89, 431)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 13)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "Click here to restore the selected backup"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel2.Location = New System.Drawing.Point(23, 286)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 14)
        Me.LinkLabel2.TabIndex = 158
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Enable Recovery Wizard"
        Me.LinkLabel2.Visible = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'frm_restore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 491)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.main_picture_logo)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.main_picture_banner)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_restore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recovery Wizard  -  XP Repair Pro 6"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.main_picture_banner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.main_picture_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ListView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents bar_main_file As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bar_main_file_recovery As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_file_layerspy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_file_registration As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_file_exit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bar_main_tools_controlcenter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_oneclick As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_memoryoptimize As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_regoptimizer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_diskdefrag As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_internetoptimize As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_tools_recovery As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_settings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bar_main_settings_ontop As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents bar_main_settings_moresettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bar_main_help_help As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_register As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_purchase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_checkupdates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_homepage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_onlinesupport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_help_about As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents bar_main_settings_snapto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_settings_alwaysontop As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_settings_alwayshidetask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bar_main_settings_hidetaskminimized As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents main_picture_banner As System.Windows.Forms.PictureBox
    Friend WithEvents main_picture_logo As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ListView1 As ComponentOwl.BetterListView.BetterListView
    Friend WithEvents BetterListViewColumnHeader1 As ComponentOwl.BetterListView.BetterListViewColumnHeader
    Friend WithEvents BetterListViewColumnHeader2 As ComponentOwl.BetterListView.BetterListViewColumnHeader
    Friend WithEvents BetterListViewGroup1 As ComponentOwl.BetterListView.BetterListViewGroup
    Friend WithEvents BetterListViewGroup2 As ComponentOwl.BetterListView.BetterListViewGroup
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
