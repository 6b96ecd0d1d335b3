Partial Class start
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem13 = New DevExpress.XtraBars.BarCheckItem
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem7 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem8 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem17 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem18 = New DevExpress.XtraBars.BarCheckItem
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem9 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem10 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem11 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem12 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem14 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem15 = New DevExpress.XtraBars.BarCheckItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem3 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem5 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem6 = New DevExpress.XtraBars.BarCheckItem
        Me.BarSubItem12 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem13 = New DevExpress.XtraBars.BarSubItem
        Me.BarSubItem14 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem16 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem19 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem20 = New DevExpress.XtraBars.BarCheckItem
        Me.BarSubItem15 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem21 = New DevExpress.XtraBars.BarCheckItem
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.RepositoryItemTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
        Me.RepositoryItemTrackBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TrayMenu_01 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrayMenu.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem3, Me.BarSubItem4, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem9, Me.BarSubItem5, Me.BarCheckItem13, Me.BarButtonItem10, Me.BarSubItem6, Me.BarCheckItem7, Me.BarCheckItem8, Me.BarSubItem7, Me.BarCheckItem9, Me.BarCheckItem10, Me.BarCheckItem11, Me.BarCheckItem12, Me.BarCheckItem14, Me.BarCheckItem15, Me.BarCheckItem17, Me.BarCheckItem18, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarSubItem2, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarSubItem8, Me.BarButtonItem1, Me.BarButtonItem8, Me.BarButtonItem13, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarStaticItem1, Me.BarSubItem9, Me.BarSubItem10, Me.BarSubItem11, Me.BarCheckItem3, Me.BarCheckItem5, Me.BarCheckItem6, Me.BarSubItem12, Me.BarSubItem13, Me.BarSubItem14, Me.BarCheckItem16, Me.BarCheckItem19, Me.BarCheckItem20, Me.BarSubItem15, Me.BarCheckItem21, Me.BarCheckItem1, Me.BarCheckItem2, Me.BarButtonItem32, Me.BarButtonItem33})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 115
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTrackBar1, Me.RepositoryItemTrackBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        Me.Bar2.Visible = False
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "&File"
        Me.BarSubItem1.Id = 3
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem16), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem15, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17, True)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "&Settings"
        Me.BarButtonItem14.Id = 67
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "System &Recovery"
        Me.BarButtonItem16.Id = 69
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "&Enter Registration"
        Me.BarButtonItem15.Id = 68
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "&Close Control Center"
        Me.BarButtonItem17.Id = 70
        Me.BarButtonItem17.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "&Advanced Utilities"
        Me.BarSubItem8.Id = 78
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem29), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem32), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem26), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem33, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13)})
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "C&ontrol Center"
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 79
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "&Repair and Maintenance Center"
        Me.BarButtonItem8.Id = 80
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "&Hard Disk Defragment and Repair"
        Me.BarButtonItem29.Id = 86
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Registry Defragment and &Optimizer"
        Me.BarButtonItem32.Id = 113
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Startup Program &Manager"
        Me.BarButtonItem26.Id = 83
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Registry &Editor"
        Me.BarButtonItem33.Id = 114
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "&System Recovery"
        Me.BarButtonItem13.Id = 81
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "&View"
        Me.BarSubItem3.Id = 5
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem6, True)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Apply Skin"
        Me.BarSubItem5.Id = 26
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem13)})
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'BarCheckItem13
        '
        Me.BarCheckItem13.Caption = "NEWSKIN"
        Me.BarCheckItem13.Id = 34
        Me.BarCheckItem13.Name = "BarCheckItem13"
        Me.BarCheckItem13.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Quick Preferences"
        Me.BarSubItem6.Id = 40
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem17, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem18), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11, True)})
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'BarCheckItem7
        '
        Me.BarCheckItem7.Caption = "Snap Window to Screens Edge"
        Me.BarCheckItem7.Id = 41
        Me.BarCheckItem7.Name = "BarCheckItem7"
        '
        'BarCheckItem8
        '
        Me.BarCheckItem8.Caption = "Always on Top"
        Me.BarCheckItem8.Id = 42
        Me.BarCheckItem8.Name = "BarCheckItem8"
        '
        'BarCheckItem17
        '
        Me.BarCheckItem17.AllowAllUp = True
        Me.BarCheckItem17.Caption = "Always Hide Taskbar"
        Me.BarCheckItem17.GroupIndex = 5
        Me.BarCheckItem17.Id = 60
        Me.BarCheckItem17.Name = "BarCheckItem17"
        '
        'BarCheckItem18
        '
        Me.BarCheckItem18.AllowAllUp = True
        Me.BarCheckItem18.Caption = "Hide Taskbar When Minimized"
        Me.BarCheckItem18.GroupIndex = 5
        Me.BarCheckItem18.Id = 61
        Me.BarCheckItem18.Name = "BarCheckItem18"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "All Preferences..."
        Me.BarButtonItem11.Id = 63
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.OwnFont = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.BarButtonItem11.UseOwnFont = True
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "&Help"
        Me.BarSubItem4.Id = 6
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem31), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7, True)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Help &Contents"
        Me.BarButtonItem3.Id = 8
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "&Enter Registration"
        Me.BarButtonItem9.Id = 25
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "&Place a Secure Order"
        Me.BarButtonItem12.Id = 64
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "&Recover Lost Activation Key"
        Me.BarButtonItem31.Id = 91
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Check for &Updates"
        Me.BarButtonItem4.Id = 9
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Visit &Homepage"
        Me.BarButtonItem5.Id = 10
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Visit &Support Page"
        Me.BarButtonItem6.Id = 11
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "&About XP Repair Pro"
        Me.BarButtonItem7.Id = 12
        Me.BarButtonItem7.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys))
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem2.Caption = "Homepage"
        Me.BarButtonItem2.Id = 7
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Bar3
        '
        Me.Bar3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Bar3.Appearance.Options.UseBackColor = True
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem2)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Ready  "
        Me.BarStaticItem1.Id = 93
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarCheckItem2.Caption = "Active Repair Disabled"
        Me.BarCheckItem2.Glyph = My.Resources.Resources.jalnemex5_repairtech_16
        Me.BarCheckItem2.Id = 111
        Me.BarCheckItem2.Name = "BarCheckItem2"
        Me.BarCheckItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(649, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 478)
        Me.barDockControlBottom.Size = New System.Drawing.Size(649, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 478)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(649, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 478)
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Show XP Repair Pro"
        Me.BarButtonItem10.Id = 37
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Show Taskbar Item"
        Me.BarSubItem7.Id = 44
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem11)})
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'BarCheckItem9
        '
        Me.BarCheckItem9.AllowAllUp = True
        Me.BarCheckItem9.Caption = "Always Show Taskbar"
        Me.BarCheckItem9.GroupIndex = 1
        Me.BarCheckItem9.Id = 45
        Me.BarCheckItem9.Name = "BarCheckItem9"
        '
        'BarCheckItem10
        '
        Me.BarCheckItem10.AllowAllUp = True
        Me.BarCheckItem10.Caption = "Always Hide Taskbar"
        Me.BarCheckItem10.GroupIndex = 1
        Me.BarCheckItem10.Id = 46
        Me.BarCheckItem10.Name = "BarCheckItem10"
        '
        'BarCheckItem11
        '
        Me.BarCheckItem11.AllowAllUp = True
        Me.BarCheckItem11.Caption = "Hide Taskbar When Minimized"
        Me.BarCheckItem11.GroupIndex = 1
        Me.BarCheckItem11.Id = 47
        Me.BarCheckItem11.Name = "BarCheckItem11"
        '
        'BarCheckItem12
        '
        Me.BarCheckItem12.AllowAllUp = True
        Me.BarCheckItem12.Caption = "Always Show Tray Icon"
        Me.BarCheckItem12.GroupIndex = 1
        Me.BarCheckItem12.Id = 52
        Me.BarCheckItem12.Name = "BarCheckItem12"
        '
        'BarCheckItem14
        '
        Me.BarCheckItem14.AllowAllUp = True
        Me.BarCheckItem14.Caption = "Never Show Tray Icon"
        Me.BarCheckItem14.GroupIndex = 1
        Me.BarCheckItem14.Id = 53
        Me.BarCheckItem14.Name = "BarCheckItem14"
        '
        'BarCheckItem15
        '
        Me.BarCheckItem15.AllowAllUp = True
        Me.BarCheckItem15.Caption = "Show Only When Minimized"
        Me.BarCheckItem15.GroupIndex = 1
        Me.BarCheckItem15.Id = 54
        Me.BarCheckItem15.Name = "BarCheckItem15"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Utilities"
        Me.BarSubItem2.Id = 65
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "&Minimize"
        Me.BarButtonItem18.Id = 71
        Me.BarButtonItem18.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys))
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Registry Repair"
        Me.BarButtonItem19.Id = 72
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Backup (Undo Changes)"
        Me.BarButtonItem20.Id = 73
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Startup Program Manager"
        Me.BarButtonItem21.Id = 74
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Registry Defragmentation"
        Me.BarButtonItem22.Id = 75
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Hard Disk Repair"
        Me.BarButtonItem23.Id = 76
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Preferences"
        Me.BarButtonItem24.Id = 77
        Me.BarButtonItem24.Name = "BarButtonItem24"
        Me.BarButtonItem24.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "&Hard Disk Repair"
        Me.BarButtonItem25.Id = 82
        Me.BarButtonItem25.Name = "BarButtonItem25"
        Me.BarButtonItem25.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "Registry &Defragmentation"
        Me.BarButtonItem27.Id = 84
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "Advanced Registry &Editor"
        Me.BarButtonItem30.Id = 87
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "&Easy Mode"
        Me.BarSubItem9.Id = 94
        Me.BarSubItem9.Name = "BarSubItem9"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "&Advanced Mode"
        Me.BarSubItem10.Id = 95
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "&Compact Mode"
        Me.BarSubItem11.Id = 96
        Me.BarSubItem11.Name = "BarSubItem11"
        '
        'BarCheckItem3
        '
        Me.BarCheckItem3.Caption = "&Easy Mode"
        Me.BarCheckItem3.Checked = True
        Me.BarCheckItem3.GroupIndex = 1
        Me.BarCheckItem3.Id = 97
        Me.BarCheckItem3.Name = "BarCheckItem3"
        '
        'BarCheckItem5
        '
        Me.BarCheckItem5.Caption = "&Advanced Mode"
        Me.BarCheckItem5.GroupIndex = 1
        Me.BarCheckItem5.Id = 98
        Me.BarCheckItem5.Name = "BarCheckItem5"
        '
        'BarCheckItem6
        '
        Me.BarCheckItem6.Caption = "&Compact Mode"
        Me.BarCheckItem6.GroupIndex = 1
        Me.BarCheckItem6.Id = 99
        Me.BarCheckItem6.Name = "BarCheckItem6"
        '
        'BarSubItem12
        '
        Me.BarSubItem12.Caption = "&Classic Mode"
        Me.BarSubItem12.Id = 100
        Me.BarSubItem12.Name = "BarSubItem12"
        '
        'BarSubItem13
        '
        Me.BarSubItem13.Caption = "&Advanced Mode"
        Me.BarSubItem13.Id = 101
        Me.BarSubItem13.Name = "BarSubItem13"
        '
        'BarSubItem14
        '
        Me.BarSubItem14.Caption = "&Compact Mode"
        Me.BarSubItem14.Id = 102
        Me.BarSubItem14.Name = "BarSubItem14"
        '
        'BarCheckItem16
        '
        Me.BarCheckItem16.Caption = "&Classic Mode"
        Me.BarCheckItem16.GroupIndex = 1
        Me.BarCheckItem16.Id = 103
        Me.BarCheckItem16.Name = "BarCheckItem16"
        '
        'BarCheckItem19
        '
        Me.BarCheckItem19.Caption = "&Advanced Mode"
        Me.BarCheckItem19.GroupIndex = 1
        Me.BarCheckItem19.Id = 104
        Me.BarCheckItem19.Name = "BarCheckItem19"
        '
        'BarCheckItem20
        '
        Me.BarCheckItem20.Caption = "&Compact Mode"
        Me.BarCheckItem20.GroupIndex = 1
        Me.BarCheckItem20.Id = 105
        Me.BarCheckItem20.Name = "BarCheckItem20"
        '
        'BarSubItem15
        '
        Me.BarSubItem15.Caption = "BarSubItem15"
        Me.BarSubItem15.Id = 106
        Me.BarSubItem15.Name = "BarSubItem15"
        '
        'BarCheckItem21
        '
        Me.BarCheckItem21.Caption = "BarCheckItem21"
        Me.BarCheckItem21.Id = 108
        Me.BarCheckItem21.Name = "BarCheckItem21"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Close Control Center"
        Me.BarCheckItem1.Id = 109
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'RepositoryItemTrackBar1
        '
        Me.RepositoryItemTrackBar1.Name = "RepositoryItemTrackBar1"
        '
        'RepositoryItemTrackBar2
        '
        Me.RepositoryItemTrackBar2.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.RepositoryItemTrackBar2.Maximum = 100
        Me.RepositoryItemTrackBar2.Name = "RepositoryItemTrackBar2"
        Me.RepositoryItemTrackBar2.Tag = 25
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem11, Me.ToolStripMenuItem1, Me.ToolStripSeparator2, Me.TrayMenu_01, Me.ToolStripSeparator1, Me.ToolStripMenuItem3})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.Size = New System.Drawing.Size(195, 148)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripSeparator3, Me.ToolStripMenuItem10, Me.ToolStripMenuItem6, Me.ToolStripSeparator4, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator5, Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem4.Text = "&Help"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem5.Text = "Help &Contents"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(182, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem10.Text = "&Registration/Activate"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem6.Text = "Check for &Updates"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(182, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem7.Text = "Visit &Homepage"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem8.Text = "Visit &Support Page"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(182, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMenuItem9.Text = "&About XP Repair Pro"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem11.Text = "S&ettings"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripSeparator6, Me.ToolStripSeparator7, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem17, Me.ToolStripSeparator8, Me.ToolStripMenuItem16, Me.ToolStripMenuItem12})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem1.Text = "&Utilities"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem2.Text = "C&ontrol Center"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem12.Text = "&System Recovery"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(213, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem13.Text = "&Registry and System Repair"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem14.Text = "Startup Program &Manager"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem15.Text = "Registry &Defragmentation"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem16.Text = "Registry &Editor"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(216, 22)
        Me.ToolStripMenuItem17.Text = "Disk &Cleanup"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(213, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(191, 6)
        '
        'TrayMenu_01
        '
        Me.TrayMenu_01.Name = "TrayMenu_01"
        Me.TrayMenu_01.Size = New System.Drawing.Size(194, 22)
        Me.TrayMenu_01.Text = "&Restore Control Center"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(191, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem3.Text = "&Exit"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem22), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem23, True)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayMenu
        Me.TrayIcon.Text = "XP Repair Pro"
        Me.TrayIcon.Visible = True
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.LinkLabel5)
        Me.PanelControl7.Controls.Add(Me.LinkLabel4)
        Me.PanelControl7.Controls.Add(Me.LinkLabel1)
        Me.PanelControl7.Controls.Add(Me.PictureBox1)
        Me.PanelControl7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanelControl7.Location = New System.Drawing.Point(225, 114)
        Me.PanelControl7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(410, 80)
        Me.PanelControl7.TabIndex = 52
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel5.Location = New System.Drawing.Point(82, 52)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(69, 14)
        Me.LinkLabel5.TabIndex = 56
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Learn more"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel4.Location = New System.Drawing.Point(82, 31)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(138, 14)
        Me.LinkLabel4.TabIndex = 55
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "One-Click System Repair"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel1.Location = New System.Drawing.Point(76, 6)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(301, 18)
        Me.LinkLabel1.TabIndex = 53
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "System Maintenance and Repair Center"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.res_repairicon_64x64
        Me.PictureBox1.Location = New System.Drawing.Point(5, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'PanelControl9
        '
        Me.PanelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.LinkLabel8)
        Me.PanelControl9.Controls.Add(Me.LinkLabel9)
        Me.PanelControl9.Controls.Add(Me.LinkLabel10)
        Me.PanelControl9.Controls.Add(Me.PictureBox6)
        Me.PanelControl9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanelControl9.Location = New System.Drawing.Point(225, 303)
        Me.PanelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(410, 80)
        Me.PanelControl9.TabIndex = 56
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel8.Location = New System.Drawing.Point(82, 52)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(69, 14)
        Me.LinkLabel8.TabIndex = 58
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Learn more"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel9.Location = New System.Drawing.Point(82, 31)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(159, 14)
        Me.LinkLabel9.TabIndex = 56
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "One-Click Drive Optimization"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel10.Location = New System.Drawing.Point(76, 6)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(258, 18)
        Me.LinkLabel10.TabIndex = 54
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Hard Disk Defragment and Repair"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.jalnemex5_diskclean_64
        Me.PictureBox6.Location = New System.Drawing.Point(2, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(61, 65)
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PanelControl8
        '
        Me.PanelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.LinkLabel7)
        Me.PanelControl8.Controls.Add(Me.LinkLabel6)
        Me.PanelControl8.Controls.Add(Me.LinkLabel2)
        Me.PanelControl8.Controls.Add(Me.PictureBox2)
        Me.PanelControl8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PanelControl8.Location = New System.Drawing.Point(225, 209)
        Me.PanelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(410, 80)
        Me.PanelControl8.TabIndex = 53
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel7.Location = New System.Drawing.Point(82, 52)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(69, 14)
        Me.LinkLabel7.TabIndex = 57
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Learn more"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LinkLabel6.Location = New System.Drawing.Point(82, 31)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(295, 14)
        Me.LinkLabel6.TabIndex = 56
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "One-Click Registry Defragmentation and Optimization"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel2.Location = New System.Drawing.Point(76, 6)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(273, 18)
        Me.LinkLabel2.TabIndex = 54
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Registry Defragment and Optimizer"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.kjumpingcube
        Me.PictureBox2.Location = New System.Drawing.Point(5, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(65, 65)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.jalnemex5_horiz_broken
        Me.PictureBox8.Location = New System.Drawing.Point(243, 397)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(411, 10)
        Me.PictureBox8.TabIndex = 64
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.jalnemex5_vert_broken
        Me.PictureBox3.Location = New System.Drawing.Point(186, 108)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 330)
        Me.PictureBox3.TabIndex = 63
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources._7_fix_startcenter3
        Me.PictureBox4.Location = New System.Drawing.Point(-1, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(699, 85)
        Me.PictureBox4.TabIndex = 65
        Me.PictureBox4.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(8, 433)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl1.TabIndex = 66
        Me.LabelControl1.Text = "Revision: 5.0.0"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel11.Location = New System.Drawing.Point(33, 214)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(118, 14)
        Me.LinkLabel11.TabIndex = 69
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Enable Active Repair"
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = My.Resources.Resources.shutterstock_45658975__Converted_
        Me.PictureBox9.Location = New System.Drawing.Point(61, 157)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(65, 54)
        Me.PictureBox9.TabIndex = 68
        Me.PictureBox9.TabStop = False
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel12.Location = New System.Drawing.Point(41, 332)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(101, 14)
        Me.LinkLabel12.TabIndex = 71
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "System Recovery"
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.shutterstock_36575665__Converted_
        Me.PictureBox5.Location = New System.Drawing.Point(55, 268)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(71, 61)
        Me.PictureBox5.TabIndex = 70
        Me.PictureBox5.TabStop = False
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel13.Location = New System.Drawing.Point(231, 418)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(52, 14)
        Me.LinkLabel13.TabIndex = 72
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Settings"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel15.Location = New System.Drawing.Point(380, 418)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(51, 14)
        Me.LinkLabel15.TabIndex = 74
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Support"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel17.Location = New System.Drawing.Point(553, 418)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(80, 14)
        Me.LinkLabel17.TabIndex = 76
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "Register Now"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(548, 435)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl2.TabIndex = 77
        Me.LabelControl2.Text = "Unlicensed Version"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "&Repair and Maintenance Center"
        Me.BarButtonItem28.Id = 80
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'start
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 478)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.LinkLabel17)
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.LinkLabel13)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PanelControl7)
        Me.Controls.Add(Me.PanelControl8)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(655, 506)
        Me.MinimumSize = New System.Drawing.Size(655, 506)
        Me.Name = "start"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XP Repair Pro  - Trial Version"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrayMenu.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
