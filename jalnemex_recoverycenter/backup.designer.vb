<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backup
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
    Dim BorderCornerShape1 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
    Dim BorderCornerShape2 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
    Dim ListColumnFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
    Dim BorderCornerShape3 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
    Dim ListColumnFormatStyle2 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
    Dim ListViewColumn1 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
    Dim ListColumnFormatStyle3 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
    Dim ListViewColumn2 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
    Dim ControlFormatStyle1 As LidorSystems.IntegralUI.Style.ControlFormatStyle = New LidorSystems.IntegralUI.Style.ControlFormatStyle
    Dim BorderCornerShape4 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
    Dim ListViewGroupFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
    Dim ListItemFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListItemFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemFormatStyle
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(backup))
    Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
    Me.Bar1 = New DevExpress.XtraBars.Bar
    Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
    Me.Bar2 = New DevExpress.XtraBars.Bar
    Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
    Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem
    Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem
    Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem
    Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
    Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem
    Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem
    Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem
    Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem
    Me.BarCheckItem3 = New DevExpress.XtraBars.BarCheckItem
    Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
    Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem
    Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
    Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
    Me.Bar3 = New DevExpress.XtraBars.Bar
    Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
    Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
    Me.RichListView1 = New LidorSystems.IntegralUI.Lists.ListView
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
    Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
    Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
    Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem
    Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem
    Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem
    Me.NavBarGroupControlContainer2 = New DevExpress.XtraNavBar.NavBarGroupControlContainer
    Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup
    Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem
    Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem
    Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup
    Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem
    Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl3.SuspendLayout()
    CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.NavBarControl1.SuspendLayout()
    Me.NavBarGroupControlContainer2.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'BarManager1
    '
    Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3})
    Me.BarManager1.DockControls.Add(Me.barDockControlTop)
    Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
    Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
    Me.BarManager1.DockControls.Add(Me.barDockControlRight)
    Me.BarManager1.Form = Me
    Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem3, Me.BarSubItem4, Me.BarSubItem5, Me.BarButtonItem1, Me.BarSubItem6, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarCheckItem1, Me.BarCheckItem2, Me.BarCheckItem3, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25})
    Me.BarManager1.MainMenu = Me.Bar2
    Me.BarManager1.MaxItemId = 37
    Me.BarManager1.StatusBar = Me.Bar3
    '
    'Bar1
    '
    Me.Bar1.BarName = "Tools"
    Me.Bar1.DockCol = 0
    Me.Bar1.DockRow = 1
    Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
    Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4, True)})
    Me.Bar1.OptionsBar.AllowQuickCustomization = False
    Me.Bar1.OptionsBar.UseWholeRow = True
    Me.Bar1.Text = "Tools"
    '
    'BarButtonItem2
    '
    Me.BarButtonItem2.Caption = "Restore Selected Backup"
    Me.BarButtonItem2.Glyph = My.Resources.Resources.jalnemex5_recover_16
    Me.BarButtonItem2.Id = 7
    Me.BarButtonItem2.Name = "BarButtonItem2"
    Me.BarButtonItem2.OwnFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    Me.BarButtonItem2.UseOwnFont = True
    '
    'BarButtonItem3
    '
    Me.BarButtonItem3.Caption = "&Backup Details"
    Me.BarButtonItem3.Glyph = My.Resources.Resources.res_16x16_backupdetails
    Me.BarButtonItem3.Id = 8
    Me.BarButtonItem3.Name = "BarButtonItem3"
    Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'BarButtonItem4
    '
    Me.BarButtonItem4.Caption = "&Delete"
    Me.BarButtonItem4.Id = 9
    Me.BarButtonItem4.Name = "BarButtonItem4"
    Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'Bar2
    '
    Me.Bar2.BarName = "Main menu"
    Me.Bar2.DockCol = 0
    Me.Bar2.DockRow = 0
    Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
    Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem6, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
    Me.Bar2.OptionsBar.AllowQuickCustomization = False
    Me.Bar2.OptionsBar.MultiLine = True
    Me.Bar2.OptionsBar.UseWholeRow = True
    Me.Bar2.Text = "Main menu"
    '
    'BarSubItem1
    '
    Me.BarSubItem1.Caption = "&File"
    Me.BarSubItem1.Id = 0
    Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem16), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17, True)})
    Me.BarSubItem1.Name = "BarSubItem1"
    '
    'BarButtonItem16
    '
    Me.BarButtonItem16.Caption = "&Settings"
    Me.BarButtonItem16.Id = 26
    Me.BarButtonItem16.Name = "BarButtonItem16"
    '
    'BarButtonItem17
    '
    Me.BarButtonItem17.Caption = "&Exit Recovery Center"
    Me.BarButtonItem17.Id = 27
    Me.BarButtonItem17.Name = "BarButtonItem17"
    '
    'BarSubItem6
    '
    Me.BarSubItem6.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
    Me.BarSubItem6.Caption = "&Recovery"
    Me.BarSubItem6.Glyph = My.Resources.Resources.jalnemex5_recover_16
    Me.BarSubItem6.Id = 6
    Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem15)})
    Me.BarSubItem6.Name = "BarSubItem6"
    Me.BarSubItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'BarButtonItem11
    '
    Me.BarButtonItem11.Caption = "&Restore Selected"
    Me.BarButtonItem11.Glyph = My.Resources.Resources.jalnemex5_recover_16
    Me.BarButtonItem11.Id = 21
    Me.BarButtonItem11.Name = "BarButtonItem11"
    '
    'BarButtonItem12
    '
    Me.BarButtonItem12.Caption = "&Backup Details"
    Me.BarButtonItem12.Glyph = My.Resources.Resources.res_16x16_backupdetails
    Me.BarButtonItem12.Id = 22
    Me.BarButtonItem12.Name = "BarButtonItem12"
    '
    'BarButtonItem13
    '
    Me.BarButtonItem13.Caption = "&Delete Backup"
    Me.BarButtonItem13.Id = 23
    Me.BarButtonItem13.Name = "BarButtonItem13"
    '
    'BarButtonItem14
    '
    Me.BarButtonItem14.Caption = "&Create System Restore Point"
    Me.BarButtonItem14.Glyph = My.Resources.Resources.res_16x16_sysrestore
    Me.BarButtonItem14.Id = 24
    Me.BarButtonItem14.Name = "BarButtonItem14"
    '
    'BarButtonItem15
    '
    Me.BarButtonItem15.Caption = "&Launch System Restore"
    Me.BarButtonItem15.Glyph = My.Resources.Resources.res_16x16_launchsysrestore
    Me.BarButtonItem15.Id = 25
    Me.BarButtonItem15.Name = "BarButtonItem15"
    '
    'BarSubItem3
    '
    Me.BarSubItem3.Caption = "&Utilities"
    Me.BarSubItem3.Id = 2
    Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem18), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem22), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem23), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem24), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem25, True)})
    Me.BarSubItem3.Name = "BarSubItem3"
    '
    'BarButtonItem18
    '
    Me.BarButtonItem18.Caption = "C&ontrol Center"
    Me.BarButtonItem18.Id = 29
    Me.BarButtonItem18.Name = "BarButtonItem18"
    '
    'BarButtonItem19
    '
    Me.BarButtonItem19.Caption = "Recovery C&enter"
    Me.BarButtonItem19.Enabled = False
    Me.BarButtonItem19.Id = 30
    Me.BarButtonItem19.Name = "BarButtonItem19"
    '
    'BarButtonItem20
    '
    Me.BarButtonItem20.Caption = "&Registry and System Repair"
    Me.BarButtonItem20.Id = 31
    Me.BarButtonItem20.Name = "BarButtonItem20"
    '
    'BarButtonItem21
    '
    Me.BarButtonItem21.Caption = "Startup Program &Manager"
    Me.BarButtonItem21.Id = 32
    Me.BarButtonItem21.Name = "BarButtonItem21"
    '
    'BarButtonItem22
    '
    Me.BarButtonItem22.Caption = "Registry &Defragmentation"
    Me.BarButtonItem22.Id = 33
    Me.BarButtonItem22.Name = "BarButtonItem22"
    '
    'BarButtonItem23
    '
    Me.BarButtonItem23.Caption = "Registry &Editor"
    Me.BarButtonItem23.Id = 34
    Me.BarButtonItem23.Name = "BarButtonItem23"
    '
    'BarButtonItem24
    '
    Me.BarButtonItem24.Caption = "Disk &Cleanup"
    Me.BarButtonItem24.Id = 35
    Me.BarButtonItem24.Name = "BarButtonItem24"
    '
    'BarButtonItem25
    '
    Me.BarButtonItem25.Caption = "System &Information"
    Me.BarButtonItem25.Id = 36
    Me.BarButtonItem25.Name = "BarButtonItem25"
    '
    'BarSubItem4
    '
    Me.BarSubItem4.Caption = "&View"
    Me.BarSubItem4.Id = 3
    Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem3, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5, True)})
    Me.BarSubItem4.Name = "BarSubItem4"
    '
    'BarCheckItem1
    '
    Me.BarCheckItem1.Caption = "View Toolbar"
    Me.BarCheckItem1.Id = 12
    Me.BarCheckItem1.Name = "BarCheckItem1"
    '
    'BarCheckItem2
    '
    Me.BarCheckItem2.Caption = "View Statusbar"
    Me.BarCheckItem2.Id = 13
    Me.BarCheckItem2.Name = "BarCheckItem2"
    '
    'BarCheckItem3
    '
    Me.BarCheckItem3.Caption = "View Sidepanel"
    Me.BarCheckItem3.Id = 14
    Me.BarCheckItem3.Name = "BarCheckItem3"
    '
    'BarButtonItem5
    '
    Me.BarButtonItem5.Caption = "&Refresh"
    Me.BarButtonItem5.Id = 15
    Me.BarButtonItem5.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
    Me.BarButtonItem5.Name = "BarButtonItem5"
    '
    'BarSubItem5
    '
    Me.BarSubItem5.Caption = "&Help"
    Me.BarSubItem5.Id = 4
    Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10, True)})
    Me.BarSubItem5.Name = "BarSubItem5"
    '
    'BarButtonItem6
    '
    Me.BarButtonItem6.Caption = "Help &Contents"
    Me.BarButtonItem6.Id = 16
    Me.BarButtonItem6.Name = "BarButtonItem6"
    '
    'BarButtonItem7
    '
    Me.BarButtonItem7.Caption = "Check for &Updates"
    Me.BarButtonItem7.Id = 17
    Me.BarButtonItem7.Name = "BarButtonItem7"
    '
    'BarButtonItem8
    '
    Me.BarButtonItem8.Caption = "Visit &Homepage"
    Me.BarButtonItem8.Id = 18
    Me.BarButtonItem8.Name = "BarButtonItem8"
    '
    'BarButtonItem9
    '
    Me.BarButtonItem9.Caption = "Visit &Support Page"
    Me.BarButtonItem9.Id = 19
    Me.BarButtonItem9.Name = "BarButtonItem9"
    '
    'BarButtonItem10
    '
    Me.BarButtonItem10.Caption = "&About XP Repair Pro"
    Me.BarButtonItem10.Id = 20
    Me.BarButtonItem10.Name = "BarButtonItem10"
    '
    'BarButtonItem1
    '
    Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
    Me.BarButtonItem1.Caption = "&Homepage"
    Me.BarButtonItem1.Id = 5
    Me.BarButtonItem1.Name = "BarButtonItem1"
    Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    '
    'Bar3
    '
    Me.Bar3.BarName = "Status bar"
    Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
    Me.Bar3.DockCol = 0
    Me.Bar3.DockRow = 0
    Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
    Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2)})
    Me.Bar3.OptionsBar.AllowQuickCustomization = False
    Me.Bar3.OptionsBar.DrawDragBorder = False
    Me.Bar3.OptionsBar.DrawSizeGrip = True
    Me.Bar3.OptionsBar.UseWholeRow = True
    Me.Bar3.Text = "Status bar"
    '
    'BarStaticItem1
    '
    Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.BarStaticItem1.Caption = "0 Backups"
    Me.BarStaticItem1.Id = 10
    Me.BarStaticItem1.Name = "BarStaticItem1"
    Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
    '
    'BarStaticItem2
    '
    Me.BarStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
    Me.BarStaticItem2.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.BarStaticItem2.Caption = "Created"
    Me.BarStaticItem2.Id = 11
    Me.BarStaticItem2.Name = "BarStaticItem2"
    Me.BarStaticItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
    Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
    Me.BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.GroupControl1)
    Me.PanelControl2.Controls.Add(Me.PanelControl3)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelControl2.Location = New System.Drawing.Point(0, 52)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(750, 511)
    Me.PanelControl2.TabIndex = 6
    '
    'GroupControl1
    '
    Me.GroupControl1.Controls.Add(Me.RichListView1)
    Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupControl1.Location = New System.Drawing.Point(201, 2)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(547, 507)
    Me.GroupControl1.TabIndex = 2
    Me.GroupControl1.Text = "Current Backups"
    '
    'RichListView1
    '
    Me.RichListView1.CheckBoxes = True
    ListColumnFormatStyle1.BorderCornerRadius = 1
    BorderCornerShape1.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape1.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape1.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape1.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    ListColumnFormatStyle1.BorderCornerShape = BorderCornerShape1
    BorderCornerShape2.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape2.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape2.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape2.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    ListColumnFormatStyle1.HeaderBorderCornerShape = BorderCornerShape2
    Me.RichListView1.ColumnFormatStyle = ListColumnFormatStyle1
    ListViewColumn1.ContentType = LidorSystems.IntegralUI.Lists.ColumnContentType.ColoredText
    ListViewColumn1.Fixed = LidorSystems.IntegralUI.Lists.ColumnFixedType.Fixed
    ListViewColumn1.FixedWidth = True
    ListViewColumn1.FooterText = "Footer 2"
    ListColumnFormatStyle2.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    ListColumnFormatStyle2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    ListViewColumn1.FormatStyle = ListColumnFormatStyle2
    ListViewColumn2.ContentType = LidorSystems.IntegralUI.Lists.ColumnContentType.Default
    ListViewColumn2.FooterText = "Footer 1"
    ListColumnFormatStyle3.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    ListColumnFormatStyle3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    ListViewColumn2.FormatStyle = ListColumnFormatStyle3
    ListViewColumn2.HeaderText = "Available Backups"
    ListViewColumn2.Width = 469
    Me.RichListView1.Columns.AddRange(New Object() {ListViewColumn1, ListViewColumn2})
    Me.RichListView1.ColumnSpacing = 2
    Me.RichListView1.ContentPanel.BackColor = System.Drawing.Color.Transparent
    Me.RichListView1.ContentPanel.Location = New System.Drawing.Point(2, 2)
    Me.RichListView1.ContentPanel.Name = ""
    Me.RichListView1.ContentPanel.Size = New System.Drawing.Size(539, 481)
    Me.RichListView1.ContentPanel.TabIndex = 3
    Me.RichListView1.ContentPanel.TabStop = False
    Me.RichListView1.Cursor = System.Windows.Forms.Cursors.Default
    Me.RichListView1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.RichListView1.Footer = False
    BorderCornerShape3.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape3.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape3.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape3.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    ControlFormatStyle1.BorderCornerShape = BorderCornerShape3
    Me.RichListView1.FormatStyle = ControlFormatStyle1
    ListViewGroupFormatStyle1.BorderCornerRadius = 1
    BorderCornerShape4.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape4.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape4.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Square
    BorderCornerShape4.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Square
    ListViewGroupFormatStyle1.BorderCornerShape = BorderCornerShape4
    Me.RichListView1.GroupFormatStyle = ListViewGroupFormatStyle1
    Me.RichListView1.ImageList = Me.ImageList1
    Me.RichListView1.Location = New System.Drawing.Point(2, 20)
    Me.RichListView1.Name = "RichListView1"
    Me.RichListView1.Size = New System.Drawing.Size(543, 485)
    ListItemFormatStyle1.ImageSize = New System.Drawing.Size(16, 16)
    ListItemFormatStyle1.TextRendering = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
    Me.RichListView1.SubItemFormatStyle = ListItemFormatStyle1
    Me.RichListView1.TabIndex = 4
    Me.RichListView1.Text = "ListView1"
    '
    'ImageList1
    '
    Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList1.Images.SetKeyName(0, "jalnemex5_recover_32.png")
    '
    'PanelControl3
    '
    Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.PanelControl3.Controls.Add(Me.NavBarControl1)
    Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
    Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
    Me.PanelControl3.Name = "PanelControl3"
    Me.PanelControl3.Padding = New System.Windows.Forms.Padding(4)
    Me.PanelControl3.Size = New System.Drawing.Size(199, 507)
    Me.PanelControl3.TabIndex = 3
    '
    'NavBarControl1
    '
    Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
    Me.NavBarControl1.AllowDrop = False
    Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.NavBarControl1.ContentButtonHint = Nothing
    Me.NavBarControl1.Controls.Add(Me.NavBarGroupControlContainer2)
    Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup3, Me.NavBarGroup2})
    Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1, Me.NavBarItem2, Me.NavBarItem3, Me.NavBarItem4, Me.NavBarItem5, Me.NavBarItem6})
    Me.NavBarControl1.LinkInterval = 2
    Me.NavBarControl1.Location = New System.Drawing.Point(4, 4)
    Me.NavBarControl1.Name = "NavBarControl1"
    Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 185
    Me.NavBarControl1.Size = New System.Drawing.Size(191, 499)
    Me.NavBarControl1.SkinExplorerBarViewScrollStyle = DevExpress.XtraNavBar.SkinExplorerBarViewScrollStyle.ScrollButtons
    Me.NavBarControl1.TabIndex = 1
    Me.NavBarControl1.Text = "NavBarControl1"
    Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.SkinExplorerBarViewInfoRegistrator
    '
    'NavBarGroup1
    '
    Me.NavBarGroup1.Caption = "Undo Repair Changes"
    Me.NavBarGroup1.Expanded = True
    Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsText
    Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3)})
    Me.NavBarGroup1.Name = "NavBarGroup1"
    '
    'NavBarItem1
    '
    Me.NavBarItem1.Caption = "Restore Selected"
    Me.NavBarItem1.Name = "NavBarItem1"
    Me.NavBarItem1.SmallImage = My.Resources.Resources.jalnemex5_recover_16
    '
    'NavBarItem2
    '
    Me.NavBarItem2.Caption = "Backup Details"
    Me.NavBarItem2.Name = "NavBarItem2"
    Me.NavBarItem2.SmallImage = My.Resources.Resources.res_16x16_backupdetails
    '
    'NavBarItem3
    '
    Me.NavBarItem3.Caption = "Delete Backup"
    Me.NavBarItem3.Name = "NavBarItem3"
    '
    'NavBarGroupControlContainer2
    '
    Me.NavBarGroupControlContainer2.Controls.Add(Me.LinkLabel1)
    Me.NavBarGroupControlContainer2.Controls.Add(Me.LabelControl2)
    Me.NavBarGroupControlContainer2.Controls.Add(Me.LabelControl1)
    Me.NavBarGroupControlContainer2.Controls.Add(Me.PictureBox1)
    Me.NavBarGroupControlContainer2.Name = "NavBarGroupControlContainer2"
    Me.NavBarGroupControlContainer2.Size = New System.Drawing.Size(190, 119)
    Me.NavBarGroupControlContainer2.TabIndex = 1
    '
    'LinkLabel1
    '
    Me.LinkLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
    Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.LinkLabel1.Enabled = False
    Me.LinkLabel1.Image = My.Resources.Resources.jalnemex5_recover_16
    Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
    Me.LinkLabel1.Location = New System.Drawing.Point(4, 95)
    Me.LinkLabel1.Name = "LinkLabel1"
    Me.LinkLabel1.Size = New System.Drawing.Size(109, 22)
    Me.LinkLabel1.TabIndex = 4
    Me.LinkLabel1.TabStop = True
    Me.LinkLabel1.Text = "Restore Backup "
    Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LabelControl2
    '
    Me.LabelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl2.Appearance.Options.UseFont = True
    Me.LabelControl2.Appearance.Options.UseForeColor = True
    Me.LabelControl2.Appearance.Options.UseTextOptions = True
    Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.LabelControl2.LineColor = System.Drawing.Color.LightGray
    Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Top
    Me.LabelControl2.Location = New System.Drawing.Point(47, 53)
    Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(143, 39)
    Me.LabelControl2.TabIndex = 3
    '
    'LabelControl1
    '
    Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl1.Appearance.Options.UseFont = True
    Me.LabelControl1.Appearance.Options.UseForeColor = True
    Me.LabelControl1.Appearance.Options.UseTextOptions = True
    Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    Me.LabelControl1.Location = New System.Drawing.Point(47, 8)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(140, 39)
    Me.LabelControl1.TabIndex = 2
    Me.LabelControl1.Text = "Select a backup"
    '
    'PictureBox1
    '
    Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
    Me.PictureBox1.Image = My.Resources.Resources.res_32x32_backupdetails
    Me.PictureBox1.Location = New System.Drawing.Point(9, 8)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(32, 29)
    Me.PictureBox1.TabIndex = 2
    Me.PictureBox1.TabStop = False
    '
    'NavBarGroup3
    '
    Me.NavBarGroup3.Caption = "System Restore"
    Me.NavBarGroup3.Expanded = True
    Me.NavBarGroup3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5)})
    Me.NavBarGroup3.Name = "NavBarGroup3"
    '
    'NavBarItem4
    '
    Me.NavBarItem4.Caption = "Create Restore Point"
    Me.NavBarItem4.Name = "NavBarItem4"
    Me.NavBarItem4.SmallImage = My.Resources.Resources.res_16x16_sysrestore
    '
    'NavBarItem5
    '
    Me.NavBarItem5.Caption = "Launch System Restore"
    Me.NavBarItem5.Name = "NavBarItem5"
    Me.NavBarItem5.SmallImage = My.Resources.Resources.res_16x16_launchsysrestore
    '
    'NavBarGroup2
    '
    Me.NavBarGroup2.Caption = "Task Details"
    Me.NavBarGroup2.ControlContainer = Me.NavBarGroupControlContainer2
    Me.NavBarGroup2.Expanded = True
    Me.NavBarGroup2.GroupClientHeight = 121
    Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
    Me.NavBarGroup2.Name = "NavBarGroup2"
    '
    'NavBarItem6
    '
    Me.NavBarItem6.Caption = "Restore Selected"
    Me.NavBarItem6.Name = "NavBarItem6"
    '
    'DefaultLookAndFeel1
    '
    Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
    '
    'backup
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(750, 585)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "backup"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Recovery Center   -   XP Repair Pro"
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl3.ResumeLayout(False)
    CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.NavBarControl1.ResumeLayout(False)
    Me.NavBarGroupControlContainer2.ResumeLayout(False)
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
  Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
  Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
  Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
  Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
  Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
  Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
  Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
  Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
  Friend WithEvents BarCheckItem3 As DevExpress.XtraBars.BarCheckItem
  Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
  Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
  Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
  Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
  Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
  Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
  Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents NavBarGroupControlContainer2 As DevExpress.XtraNavBar.NavBarGroupControlContainer
  Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
  Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
  Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
  Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
  Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents RichListView1 As LidorSystems.IntegralUI.Lists.ListView
End Class
