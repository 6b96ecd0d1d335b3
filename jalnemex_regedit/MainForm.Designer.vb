Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim ColumnFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim BorderCornerShape1 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim BorderCornerShape2 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim ListViewColumn1 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim ListViewColumn2 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim ListViewColumn3 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim ControlFormatStyle1 As LidorSystems.IntegralUI.Style.ControlFormatStyle = New LidorSystems.IntegralUI.Style.ControlFormatStyle
        Dim BorderCornerShape3 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim GroupFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim BorderCornerShape4 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Me.MainBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainToolBar = New DevExpress.XtraBars.Bar
        Me.ToolButtonOne = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonTwo = New DevExpress.XtraBars.BarButtonItem
        Me.SubMenuOne = New DevExpress.XtraBars.BarSubItem
        Me.ToolButtonThree = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonFour = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonFive = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonSix = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonSeven = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonEight = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonNine = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonTen = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonEleven = New DevExpress.XtraBars.BarButtonItem
        Me.SecondaryToolBar = New DevExpress.XtraBars.Bar
        Me.SubMenuTwo = New DevExpress.XtraBars.BarSubItem
        Me.ToolButtonTwelve = New DevExpress.XtraBars.BarButtonItem
        Me.ScanButtonItem = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonThirteen = New DevExpress.XtraBars.BarButtonItem
        Me.PopupContainerItem = New DevExpress.XtraBars.BarSubItem
        Me.ToolButtonFourteen = New DevExpress.XtraBars.BarButtonItem
        Me.SubMenuThree = New DevExpress.XtraBars.BarSubItem
        Me.ToolButtonFifteen = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonSixteen = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonSeventeen = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonEighteen = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButtonNineteen = New DevExpress.XtraBars.BarButtonItem
        Me.FirstButton = New DevExpress.XtraBars.BarButtonItem
        Me.SecondButton = New DevExpress.XtraBars.BarButtonItem
        Me.ThirdButton = New DevExpress.XtraBars.BarButtonItem
        Me.FourthButton = New DevExpress.XtraBars.BarButtonItem
        Me.FifthButton = New DevExpress.XtraBars.BarButtonItem
        Me.ThirdSubMenu = New DevExpress.XtraBars.BarSubItem
        Me.TwelfthButton = New DevExpress.XtraBars.BarButtonItem
        Me.NineteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.FourteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.SixteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.EighteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.FifteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.SeventeenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.ExitItem = New DevExpress.XtraBars.BarButtonItem
        Me.FirstSubMenu = New DevExpress.XtraBars.BarSubItem
        Me.SixthButton = New DevExpress.XtraBars.BarButtonItem
        Me.SeventhButton = New DevExpress.XtraBars.BarButtonItem
        Me.EighthButton = New DevExpress.XtraBars.BarButtonItem
        Me.SecondSubMenu = New DevExpress.XtraBars.BarSubItem
        Me.NinthButton = New DevExpress.XtraBars.BarButtonItem
        Me.TenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.EleventhButton = New DevExpress.XtraBars.BarButtonItem
        Me.FourthSubMenu = New DevExpress.XtraBars.BarSubItem
        Me.FirstCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.SecondCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.TwentiethButton = New DevExpress.XtraBars.BarButtonItem
        Me.TwentyFirstButton = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemOne = New DevExpress.XtraBars.BarButtonItem
        Me.SubMenuItem = New DevExpress.XtraBars.BarSubItem
        Me.ButtonItemTwo = New DevExpress.XtraBars.BarButtonItem
        Me.RefreshItem = New DevExpress.XtraBars.BarButtonItem
        Me.CollapseItem = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemThree = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemFour = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemFive = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemSix = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonItemSeven = New DevExpress.XtraBars.BarButtonItem
        Me.ToolBar = New DevExpress.XtraBars.Bar
        Me.StatusLabel = New DevExpress.XtraBars.BarStaticItem
        Me.StatusInfoLabel = New DevExpress.XtraBars.BarStaticItem
        Me.TopDock = New DevExpress.XtraBars.BarDockControl
        Me.BottomDock = New DevExpress.XtraBars.BarDockControl
        Me.LeftDock = New DevExpress.XtraBars.BarDockControl
        Me.RightDock = New DevExpress.XtraBars.BarDockControl
        Me.ThirteenthButton = New DevExpress.XtraBars.BarButtonItem
        Me.StatusBarItem = New DevExpress.XtraBars.BarButtonItem
        Me.CopyItem = New DevExpress.XtraBars.BarButtonItem
        Me.TextEditorOne = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.TextEditorTwo = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ImageComboEditor = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.ButtonEditor = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.SearchTextEditor = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuItemOne = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.ContextMenuItemTwo = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuItemThree = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemOne = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemTwo = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemThree = New System.Windows.Forms.ToolStripMenuItem
        Me.MainSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemImages = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextFirstItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextFirstSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ContextSecondItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextThirdItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextSecondSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ContextFourthItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ListItemFirst = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemSecond = New System.Windows.Forms.ToolStripMenuItem
        Me.ListSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ListItemThird = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemFourth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemFifth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.ListItemSixth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemSeventh = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemEighth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListSeparatorThree = New System.Windows.Forms.ToolStripSeparator
        Me.ListItemNinth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemTenth = New System.Windows.Forms.ToolStripMenuItem
        Me.ListSeparatorFour = New System.Windows.Forms.ToolStripSeparator
        Me.ListItemEleventh = New System.Windows.Forms.ToolStripMenuItem
        Me.ListItemTwelfth = New System.Windows.Forms.ToolStripMenuItem
        Me.TreeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.ValueContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AccessRegistryItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ValueMenuSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.CreateValueMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateKeyMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateSeparatorOne = New System.Windows.Forms.ToolStripSeparator
        Me.CreateBinaryMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.CreateExpandableMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateStringMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateSeparatorThree = New System.Windows.Forms.ToolStripSeparator
        Me.CreateDwordMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateQwordMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteValueMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameValueMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ValueMenuSeparatorTwo = New System.Windows.Forms.ToolStripSeparator
        Me.PasteValuesMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl
        Me.MainTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.EditorTabPage = New DevExpress.XtraTab.XtraTabPage
        Me.EditorSplitContainer = New DevExpress.XtraEditors.SplitContainerControl
        Me.ButtonPanel = New DevExpress.XtraEditors.PanelControl
        Me.KeyTreeView = New System.Windows.Forms.TreeView
        Me.ValueListView = New System.Windows.Forms.ListView
        Me.NameColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.TypeColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.DataColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.OptionsTabPage = New DevExpress.XtraTab.XtraTabPage
        Me.ResultsList = New LidorSystems.IntegralUI.Lists.ListView
        Me.OptionsGroup = New DevExpress.XtraEditors.GroupControl
        Me.SearchProgressBar = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.SearchButton = New DevExpress.XtraEditors.SimpleButton
        Me.StartKeyEdit = New DevExpress.XtraEditors.ButtonEdit
        Me.MatchWholeCheck = New DevExpress.XtraEditors.CheckEdit
        Me.MatchCaseCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SearchKeysCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SearchValuesCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SearchDataCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SearchTextLabel = New DevExpress.XtraEditors.LabelControl
        Me.SearchTextBox = New DevExpress.XtraEditors.TextEdit
        Me.ResultsLabel = New DevExpress.XtraEditors.LabelControl
        Me.RootKeyCombo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.RootKeyLabel = New DevExpress.XtraEditors.LabelControl
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.BottomPanel = New DevExpress.XtraEditors.PanelControl
        Me.LookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditorOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditorTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        Me.ItemContextMenu.SuspendLayout()
        Me.ListContextMenu.SuspendLayout()
        Me.ValueContextMenu.SuspendLayout()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.EditorTabPage.SuspendLayout()
        CType(Me.EditorSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditorSplitContainer.SuspendLayout()
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.OptionsTabPage.SuspendLayout()
        CType(Me.ResultsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.SearchProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartKeyEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchWholeCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchCaseCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchKeysCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchValuesCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchDataCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchTextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RootKeyCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainBarManager
        '
        Me.MainBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainToolBar, Me.SecondaryToolBar, Me.ToolBar})
        Me.MainBarManager.DockControls.Add(Me.TopDock)
        Me.MainBarManager.DockControls.Add(Me.BottomDock)
        Me.MainBarManager.DockControls.Add(Me.LeftDock)
        Me.MainBarManager.DockControls.Add(Me.RightDock)
        Me.MainBarManager.Form = Me
        Me.MainBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SubMenuTwo, Me.PopupContainerItem, Me.FourthSubMenu, Me.ThirdSubMenu, Me.FirstSubMenu, Me.SubMenuItem, Me.SecondSubMenu, Me.ToolButtonOne, Me.ToolButtonTwo, Me.ToolButtonEleven, Me.ToolButtonTen, Me.ToolButtonNine, Me.SubMenuOne, Me.ToolButtonThree, Me.ToolButtonFour, Me.ToolButtonSix, Me.ToolButtonFive, Me.ToolButtonSeven, Me.ToolButtonEight, Me.SixthButton, Me.EighthButton, Me.SeventhButton, Me.StatusLabel, Me.NinthButton, Me.EleventhButton, Me.TenthButton, Me.ToolButtonTwelve, Me.ToolButtonThirteen, Me.ToolButtonFourteen, Me.SubMenuThree, Me.ToolButtonFifteen, Me.ToolButtonSixteen, Me.ToolButtonSeventeen, Me.ToolButtonEighteen, Me.ToolButtonNineteen, Me.FirstButton, Me.TwentiethButton, Me.SecondButton, Me.ThirdButton, Me.FourthButton, Me.FifthButton, Me.TwentyFirstButton, Me.ButtonItemOne, Me.ButtonItemTwo, Me.ButtonItemThree, Me.ButtonItemFour, Me.ButtonItemFive, Me.ButtonItemSix, Me.ButtonItemSeven, Me.FirstCheckItem, Me.SecondCheckItem, Me.TwelfthButton, Me.StatusInfoLabel, Me.ThirteenthButton, Me.FourteenthButton, Me.FifteenthButton, Me.SixteenthButton, Me.SeventeenthButton, Me.EighteenthButton, Me.NineteenthButton, Me.ScanButtonItem, Me.StatusBarItem, Me.CollapseItem, Me.CopyItem, Me.RefreshItem, Me.ExitItem})
        Me.MainBarManager.MainMenu = Me.SecondaryToolBar
        Me.MainBarManager.MaxItemId = 90
        Me.MainBarManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.TextEditorOne, Me.TextEditorTwo, Me.ImageComboEditor, Me.ButtonEditor, Me.SearchTextEditor})
        Me.MainBarManager.StatusBar = Me.ToolBar
        '
        'MainToolBar
        '
        Me.MainToolBar.BarName = "Command Bar"
        Me.MainToolBar.DockCol = 0
        Me.MainToolBar.DockRow = 1
        Me.MainToolBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainToolBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonOne, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonTwo), New DevExpress.XtraBars.LinkPersistInfo(Me.SubMenuOne), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonNine, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonTen), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonEleven, True)})
        Me.MainToolBar.OptionsBar.AllowQuickCustomization = False
        Me.MainToolBar.OptionsBar.DisableCustomization = True
        Me.MainToolBar.OptionsBar.UseWholeRow = True
        Me.MainToolBar.Text = "Command Bar"
        '
        'ToolButtonOne
        '
        Me.ToolButtonOne.Caption = "PARENT KEY"
        Me.ToolButtonOne.Glyph = Resources2.UpOneIcon
        Me.ToolButtonOne.Id = 11
        Me.ToolButtonOne.Name = "ToolButtonOne"
        Me.ToolButtonOne.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToolButtonTwo
        '
        Me.ToolButtonTwo.Caption = "FIND"
        Me.ToolButtonTwo.Glyph = Resources2.JumpToIcon16
        Me.ToolButtonTwo.Id = 12
        Me.ToolButtonTwo.Name = "ToolButtonTwo"
        Me.ToolButtonTwo.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'SubMenuOne
        '
        Me.SubMenuOne.Caption = "NEW REGISTRY"
        Me.SubMenuOne.Glyph = Resources2.AppPathIcon16
        Me.SubMenuOne.Id = 20
        Me.SubMenuOne.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonThree), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonFour, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonFive), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonSix), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonSeven, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonEight)})
        Me.SubMenuOne.Name = "SubMenuOne"
        Me.SubMenuOne.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToolButtonThree
        '
        Me.ToolButtonThree.Caption = "NEW KEY"
        Me.ToolButtonThree.Glyph = Resources2.FolderOpenIcon16
        Me.ToolButtonThree.Id = 21
        Me.ToolButtonThree.Name = "ToolButtonThree"
        '
        'ToolButtonFour
        '
        Me.ToolButtonFour.Caption = "STRING VALUE"
        Me.ToolButtonFour.Glyph = Resources2.StringValueIcon16
        Me.ToolButtonFour.Id = 22
        Me.ToolButtonFour.Name = "ToolButtonFour"
        '
        'ToolButtonFive
        '
        Me.ToolButtonFive.Caption = "BINARY VALUE"
        Me.ToolButtonFive.Glyph = Resources2.BinaryValueIcon16
        Me.ToolButtonFive.Id = 24
        Me.ToolButtonFive.Name = "ToolButtonFive"
        '
        'ToolButtonSix
        '
        Me.ToolButtonSix.Caption = "DWORD VALUE"
        Me.ToolButtonSix.Glyph = Resources2.DwordValueIcon16
        Me.ToolButtonSix.Id = 23
        Me.ToolButtonSix.Name = "ToolButtonSix"
        '
        'ToolButtonSeven
        '
        Me.ToolButtonSeven.Caption = "MULTI-STRING VALUE"
        Me.ToolButtonSeven.Glyph = Resources2.MultiStringIcon16
        Me.ToolButtonSeven.Id = 25
        Me.ToolButtonSeven.Name = "ToolButtonSeven"
        '
        'ToolButtonEight
        '
        Me.ToolButtonEight.Caption = "EXPANDABLE STRING VALUE"
        Me.ToolButtonEight.Glyph = Resources2.ExpandableStringIcon16
        Me.ToolButtonEight.Id = 26
        Me.ToolButtonEight.Name = "ToolButtonEight"
        '
        'ToolButtonNine
        '
        Me.ToolButtonNine.Caption = "MODIFY"
        Me.ToolButtonNine.Enabled = False
        Me.ToolButtonNine.Glyph = Resources2.HighlightedIcon16
        Me.ToolButtonNine.Id = 18
        Me.ToolButtonNine.Name = "ToolButtonNine"
        Me.ToolButtonNine.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToolButtonTen
        '
        Me.ToolButtonTen.Caption = "REFRESH"
        Me.ToolButtonTen.Glyph = Resources2.Refresh
        Me.ToolButtonTen.Id = 17
        Me.ToolButtonTen.Name = "ToolButtonTen"
        Me.ToolButtonTen.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToolButtonEleven
        '
        Me.ToolButtonEleven.Caption = "DELETE"
        Me.ToolButtonEleven.Enabled = False
        Me.ToolButtonEleven.Glyph = Resources2.DeleteIcon16
        Me.ToolButtonEleven.Id = 16
        Me.ToolButtonEleven.Name = "ToolButtonEleven"
        Me.ToolButtonEleven.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'SecondaryToolBar
        '
        Me.SecondaryToolBar.BarName = "Main Menu"
        Me.SecondaryToolBar.DockCol = 0
        Me.SecondaryToolBar.DockRow = 0
        Me.SecondaryToolBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.SecondaryToolBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SubMenuTwo), New DevExpress.XtraBars.LinkPersistInfo(Me.PopupContainerItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ThirdSubMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.FirstSubMenu, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SecondSubMenu), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.FourthSubMenu, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SubMenuItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemSeven)})
        Me.SecondaryToolBar.OptionsBar.AllowQuickCustomization = False
        Me.SecondaryToolBar.OptionsBar.MultiLine = True
        Me.SecondaryToolBar.OptionsBar.UseWholeRow = True
        Me.SecondaryToolBar.Text = "Main Menu"
        '
        'SubMenuTwo
        '
        Me.SubMenuTwo.Caption = "&Home"
        Me.SubMenuTwo.Id = 0
        Me.SubMenuTwo.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonTwelve), New DevExpress.XtraBars.LinkPersistInfo(Me.ScanButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonThirteen, True)})
        Me.SubMenuTwo.Name = "SubMenuTwo"
        '
        'ToolButtonTwelve
        '
        Me.ToolButtonTwelve.Caption = "Import"
        Me.ToolButtonTwelve.Glyph = Resources2.DbUpload
        Me.ToolButtonTwelve.Id = 36
        Me.ToolButtonTwelve.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.ToolButtonTwelve.Name = "ToolButtonTwelve"
        '
        'ScanButtonItem
        '
        Me.ScanButtonItem.Caption = "Export"
        Me.ScanButtonItem.Glyph = Resources2.DbDownload
        Me.ScanButtonItem.Id = 83
        Me.ScanButtonItem.Name = "ScanButtonItem"
        '
        'ToolButtonThirteen
        '
        Me.ToolButtonThirteen.Caption = "Exit"
        Me.ToolButtonThirteen.Glyph = Resources2.CloseIcon16
        Me.ToolButtonThirteen.Id = 41
        Me.ToolButtonThirteen.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.ToolButtonThirteen.Name = "ToolButtonThirteen"
        '
        'PopupContainerItem
        '
        Me.PopupContainerItem.Caption = "&Edit"
        Me.PopupContainerItem.Id = 1
        Me.PopupContainerItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonFourteen), New DevExpress.XtraBars.LinkPersistInfo(Me.SubMenuThree), New DevExpress.XtraBars.LinkPersistInfo(Me.SecondButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ThirdButton), New DevExpress.XtraBars.LinkPersistInfo(Me.FourthButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FifthButton)})
        Me.PopupContainerItem.Name = "PopupContainerItem"
        '
        'ToolButtonFourteen
        '
        Me.ToolButtonFourteen.Caption = "Modify"
        Me.ToolButtonFourteen.Glyph = Resources2.HighlightedIcon16
        Me.ToolButtonFourteen.Id = 42
        Me.ToolButtonFourteen.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.ToolButtonFourteen.Name = "ToolButtonFourteen"
        '
        'SubMenuThree
        '
        Me.SubMenuThree.Caption = "Save"
        Me.SubMenuThree.Glyph = Resources2.AppPathIcon16
        Me.SubMenuThree.Id = 43
        Me.SubMenuThree.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonFifteen), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonSixteen, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonSeventeen), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonEighteen), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButtonNineteen, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FirstButton)})
        Me.SubMenuThree.Name = "SubMenuThree"
        '
        'ToolButtonFifteen
        '
        Me.ToolButtonFifteen.Caption = "New Key"
        Me.ToolButtonFifteen.Glyph = Resources2.FolderOpenIcon16
        Me.ToolButtonFifteen.Id = 44
        Me.ToolButtonFifteen.Name = "ToolButtonFifteen"
        '
        'ToolButtonSixteen
        '
        Me.ToolButtonSixteen.Caption = "String Value"
        Me.ToolButtonSixteen.Glyph = Resources2.StringValueIcon16
        Me.ToolButtonSixteen.Id = 45
        Me.ToolButtonSixteen.Name = "ToolButtonSixteen"
        '
        'ToolButtonSeventeen
        '
        Me.ToolButtonSeventeen.Caption = "Binary Value"
        Me.ToolButtonSeventeen.Glyph = Resources2.BinaryValueIcon16
        Me.ToolButtonSeventeen.Id = 46
        Me.ToolButtonSeventeen.Name = "ToolButtonSeventeen"
        '
        'ToolButtonEighteen
        '
        Me.ToolButtonEighteen.Caption = "DWORD Value"
        Me.ToolButtonEighteen.Glyph = Resources2.DwordValueIcon16
        Me.ToolButtonEighteen.Id = 47
        Me.ToolButtonEighteen.Name = "ToolButtonEighteen"
        '
        'ToolButtonNineteen
        '
        Me.ToolButtonNineteen.Caption = "Multi-String Value"
        Me.ToolButtonNineteen.Glyph = Resources2.MultiStringIcon16
        Me.ToolButtonNineteen.Id = 48
        Me.ToolButtonNineteen.Name = "ToolButtonNineteen"
        '
        'FirstButton
        '
        Me.FirstButton.Caption = "Expandable String Value"
        Me.FirstButton.Glyph = Resources2.ExpandableStringIcon16
        Me.FirstButton.Id = 49
        Me.FirstButton.Name = "FirstButton"
        '
        'SecondButton
        '
        Me.SecondButton.Caption = "Delete"
        Me.SecondButton.Glyph = Resources2.DeleteIcon16
        Me.SecondButton.Id = 55
        Me.SecondButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Delete)
        Me.SecondButton.Name = "SecondButton"
        '
        'ThirdButton
        '
        Me.ThirdButton.Caption = "Rename"
        Me.ThirdButton.Id = 56
        Me.ThirdButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.ThirdButton.Name = "ThirdButton"
        '
        'FourthButton
        '
        Me.FourthButton.Caption = "Copy Path"
        Me.FourthButton.Id = 57
        Me.FourthButton.Name = "FourthButton"
        '
        'FifthButton
        '
        Me.FifthButton.Caption = "Copy Data"
        Me.FifthButton.Id = 58
        Me.FifthButton.Name = "FifthButton"
        '
        'ThirdSubMenu
        '
        Me.ThirdSubMenu.Caption = "&Edit"
        Me.ThirdSubMenu.Id = 3
        Me.ThirdSubMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TwelfthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.NineteenthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.FourteenthButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.SixteenthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.EighteenthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.FifteenthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SeventeenthButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ExitItem)})
        Me.ThirdSubMenu.Name = "ThirdSubMenu"
        '
        'TwelfthButton
        '
        Me.TwelfthButton.Caption = "Execute"
        Me.TwelfthButton.Glyph = Resources2.AppLogo16
        Me.TwelfthButton.Id = 74
        Me.TwelfthButton.Name = "TwelfthButton"
        '
        'NineteenthButton
        '
        Me.NineteenthButton.Caption = "Environment Variables"
        Me.NineteenthButton.Glyph = Resources2.OneClickIcon16
        Me.NineteenthButton.Id = 82
        Me.NineteenthButton.Name = "NineteenthButton"
        '
        'FourteenthButton
        '
        Me.FourteenthButton.Caption = "Registry Repair"
        Me.FourteenthButton.Glyph = Resources2.WinRepairIcon16
        Me.FourteenthButton.Id = 77
        Me.FourteenthButton.Name = "FourteenthButton"
        '
        'SixteenthButton
        '
        Me.SixteenthButton.Caption = "Task Manager"
        Me.SixteenthButton.Glyph = Resources2.RegOptIcon16
        Me.SixteenthButton.Id = 79
        Me.SixteenthButton.Name = "SixteenthButton"
        '
        'EighteenthButton
        '
        Me.EighteenthButton.Caption = "Performance Monitor"
        Me.EighteenthButton.Glyph = Resources2.DefragIcon16
        Me.EighteenthButton.Id = 81
        Me.EighteenthButton.Name = "EighteenthButton"
        '
        'FifteenthButton
        '
        Me.FifteenthButton.Caption = "Configuration"
        Me.FifteenthButton.Glyph = Resources2.StartupMgrIcon16
        Me.FifteenthButton.Id = 78
        Me.FifteenthButton.Name = "FifteenthButton"
        '
        'SeventeenthButton
        '
        Me.SeventeenthButton.Caption = "Registry Editor"
        Me.SeventeenthButton.Enabled = False
        Me.SeventeenthButton.Glyph = Resources2.RegeditIcon16
        Me.SeventeenthButton.Id = 80
        Me.SeventeenthButton.Name = "SeventeenthButton"
        '
        'ExitItem
        '
        Me.ExitItem.Caption = "Registry Backup"
        Me.ExitItem.Glyph = Resources2.DiskRepairIcon16
        Me.ExitItem.Id = 89
        Me.ExitItem.Name = "ExitItem"
        '
        'FirstSubMenu
        '
        Me.FirstSubMenu.Caption = "&View"
        Me.FirstSubMenu.Glyph = Resources2.ScanIcon16
        Me.FirstSubMenu.Id = 4
        Me.FirstSubMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SixthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SeventhButton), New DevExpress.XtraBars.LinkPersistInfo(Me.EighthButton, True)})
        Me.FirstSubMenu.Name = "FirstSubMenu"
        Me.FirstSubMenu.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'SixthButton
        '
        Me.SixthButton.Caption = "Export"
        Me.SixthButton.Glyph = Resources2.ScanIcon16
        Me.SixthButton.Id = 27
        Me.SixthButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.SixthButton.Name = "SixthButton"
        '
        'SeventhButton
        '
        Me.SeventhButton.Caption = "Password Access"
        Me.SeventhButton.Enabled = False
        Me.SeventhButton.Id = 29
        Me.SeventhButton.Name = "SeventhButton"
        '
        'EighthButton
        '
        Me.EighthButton.Caption = "Clear Results"
        Me.EighthButton.Id = 28
        Me.EighthButton.Name = "EighthButton"
        '
        'SecondSubMenu
        '
        Me.SecondSubMenu.Caption = "&Favorites"
        Me.SecondSubMenu.Glyph = Resources2.StarIcon
        Me.SecondSubMenu.Id = 6
        Me.SecondSubMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.NinthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.TenthButton), New DevExpress.XtraBars.LinkPersistInfo(Me.EleventhButton, True)})
        Me.SecondSubMenu.Name = "SecondSubMenu"
        Me.SecondSubMenu.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'NinthButton
        '
        Me.NinthButton.Caption = "Add Favorite"
        Me.NinthButton.Glyph = Resources2.StarAddIcon16
        Me.NinthButton.Id = 31
        Me.NinthButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys))
        Me.NinthButton.Name = "NinthButton"
        '
        'TenthButton
        '
        Me.TenthButton.Caption = "Manage Items"
        Me.TenthButton.Glyph = Resources2.StarDeleteIcon16
        Me.TenthButton.Id = 35
        Me.TenthButton.Name = "TenthButton"
        '
        'EleventhButton
        '
        Me.EleventhButton.Caption = "Done"
        Me.EleventhButton.Id = 34
        Me.EleventhButton.Name = "EleventhButton"
        Me.EleventhButton.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'FourthSubMenu
        '
        Me.FourthSubMenu.Caption = "Options &&&& Help"
        Me.FourthSubMenu.Id = 2
        Me.FourthSubMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FirstCheckItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SecondCheckItem), New DevExpress.XtraBars.LinkPersistInfo(Me.TwentiethButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.TwentyFirstButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemOne)})
        Me.FourthSubMenu.Name = "FourthSubMenu"
        '
        'FirstCheckItem
        '
        Me.FirstCheckItem.Caption = "Reset Settings"
        Me.FirstCheckItem.Id = 68
        Me.FirstCheckItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.FirstCheckItem.Name = "FirstCheckItem"
        '
        'SecondCheckItem
        '
        Me.SecondCheckItem.Caption = "Help Contents"
        Me.SecondCheckItem.Id = 70
        Me.SecondCheckItem.Name = "SecondCheckItem"
        '
        'TwentiethButton
        '
        Me.TwentiethButton.Caption = "Refresh"
        Me.TwentiethButton.Glyph = Resources2.Refresh
        Me.TwentiethButton.Id = 54
        Me.TwentiethButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.TwentiethButton.Name = "TwentiethButton"
        '
        'TwentyFirstButton
        '
        Me.TwentyFirstButton.Caption = "Parent Key"
        Me.TwentyFirstButton.Glyph = Resources2.UpOneIcon
        Me.TwentyFirstButton.Id = 59
        Me.TwentyFirstButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys))
        Me.TwentyFirstButton.Name = "TwentyFirstButton"
        '
        'ButtonItemOne
        '
        Me.ButtonItemOne.Caption = "Find"
        Me.ButtonItemOne.Glyph = Resources2.JumpToIcon16
        Me.ButtonItemOne.Id = 61
        Me.ButtonItemOne.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys))
        Me.ButtonItemOne.Name = "ButtonItemOne"
        '
        'SubMenuItem
        '
        Me.SubMenuItem.Caption = "R&oot"
        Me.SubMenuItem.Id = 5
        Me.SubMenuItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemTwo), New DevExpress.XtraBars.LinkPersistInfo(Me.RefreshItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.CollapseItem), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemThree, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemFour, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemFive), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonItemSix, True)})
        Me.SubMenuItem.Name = "SubMenuItem"
        '
        'ButtonItemTwo
        '
        Me.ButtonItemTwo.Caption = "Documentation"
        Me.ButtonItemTwo.Glyph = Resources2.HelpRoundIcon16
        Me.ButtonItemTwo.Id = 62
        Me.ButtonItemTwo.Name = "ButtonItemTwo"
        '
        'RefreshItem
        '
        Me.RefreshItem.Caption = "CodeProject"
        Me.RefreshItem.Glyph = Resources2.GnomeKeyringManager
        Me.RefreshItem.Id = 88
        Me.RefreshItem.Name = "RefreshItem"
        '
        'CollapseItem
        '
        Me.CollapseItem.Caption = "Company"
        Me.CollapseItem.Id = 85
        Me.CollapseItem.Name = "CollapseItem"
        '
        'ButtonItemThree
        '
        Me.ButtonItemThree.Caption = "Website"
        Me.ButtonItemThree.Id = 63
        Me.ButtonItemThree.Name = "ButtonItemThree"
        '
        'ButtonItemFour
        '
        Me.ButtonItemFour.Caption = "Website"
        Me.ButtonItemFour.Id = 64
        Me.ButtonItemFour.Name = "ButtonItemFour"
        '
        'ButtonItemFive
        '
        Me.ButtonItemFive.Caption = "HKEY_CURRENT_CONFIG"
        Me.ButtonItemFive.Id = 65
        Me.ButtonItemFive.Name = "ButtonItemFive"
        '
        'ButtonItemSix
        '
        Me.ButtonItemSix.Caption = "About"
        Me.ButtonItemSix.Glyph = Resources2.AppLogo16
        Me.ButtonItemSix.Id = 66
        Me.ButtonItemSix.Name = "ButtonItemSix"
        '
        'ButtonItemSeven
        '
        Me.ButtonItemSeven.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ButtonItemSeven.Caption = "About"
        Me.ButtonItemSeven.Id = 67
        Me.ButtonItemSeven.Name = "ButtonItemSeven"
        Me.ButtonItemSeven.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'ToolBar
        '
        Me.ToolBar.BarName = "Status Bar"
        Me.ToolBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.ToolBar.DockCol = 0
        Me.ToolBar.DockRow = 0
        Me.ToolBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.ToolBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusLabel), New DevExpress.XtraBars.LinkPersistInfo(Me.StatusInfoLabel)})
        Me.ToolBar.OptionsBar.AllowQuickCustomization = False
        Me.ToolBar.OptionsBar.DrawDragBorder = False
        Me.ToolBar.OptionsBar.DrawSizeGrip = True
        Me.ToolBar.OptionsBar.UseWholeRow = True
        Me.ToolBar.Text = "Status Bar"
        '
        'StatusLabel
        '
        Me.StatusLabel.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusLabel.Caption = "Ready"
        Me.StatusLabel.Id = 30
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'StatusInfoLabel
        '
        Me.StatusInfoLabel.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.StatusInfoLabel.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusInfoLabel.Caption = "0"
        Me.StatusInfoLabel.Id = 75
        Me.StatusInfoLabel.Name = "StatusInfoLabel"
        Me.StatusInfoLabel.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ThirteenthButton
        '
        Me.ThirteenthButton.Caption = "Password Method"
        Me.ThirteenthButton.Id = 76
        Me.ThirteenthButton.Name = "ThirteenthButton"
        '
        'StatusBarItem
        '
        Me.StatusBarItem.Caption = "Status"
        Me.StatusBarItem.Id = 84
        Me.StatusBarItem.Name = "StatusBarItem"
        '
        'CopyItem
        '
        Me.CopyItem.Caption = "Server Name"
        Me.CopyItem.Id = 86
        Me.CopyItem.Name = "CopyItem"
        '
        'TextEditorOne
        '
        Me.TextEditorOne.Name = "TextEditorOne"
        '
        'TextEditorTwo
        '
        Me.TextEditorTwo.Name = "TextEditorTwo"
        '
        'ImageComboEditor
        '
        Me.ImageComboEditor.Name = "ImageComboEditor"
        '
        'ButtonEditor
        '
        Me.ButtonEditor.AutoHeight = False
        Me.ButtonEditor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEditor.Name = "ButtonEditor"
        '
        'SearchTextEditor
        '
        Me.SearchTextEditor.AutoHeight = False
        Me.SearchTextEditor.Name = "SearchTextEditor"
        '
        'ContextMenu
        '
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuItemOne, Me.ContextSeparatorOne, Me.ContextMenuItemTwo})
        Me.ContextMenu.Name = "ContextMenu"
        Me.ContextMenu.Size = New System.Drawing.Size(133, 54)
        '
        'ContextMenuItemOne
        '
        Me.ContextMenuItemOne.Name = "ContextMenuItemOne"
        Me.ContextMenuItemOne.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ContextMenuItemOne.Size = New System.Drawing.Size(132, 22)
        Me.ContextMenuItemOne.Text = "Refresh"
        '
        'ContextSeparatorOne
        '
        Me.ContextSeparatorOne.Name = "ContextSeparatorOne"
        Me.ContextSeparatorOne.Size = New System.Drawing.Size(129, 6)
        '
        'ContextMenuItemTwo
        '
        Me.ContextMenuItemTwo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuItemThree, Me.ContextSeparatorTwo, Me.MenuItemOne, Me.MenuSeparatorOne, Me.MenuItemTwo, Me.MenuItemThree, Me.MainSeparator, Me.FileMenuItem, Me.OpenMenuItem})
        Me.ContextMenuItemTwo.Image = CType(resources.GetObject("ContextMenuItemTwo.Image"), System.Drawing.Image)
        Me.ContextMenuItemTwo.Name = "ContextMenuItemTwo"
        Me.ContextMenuItemTwo.Size = New System.Drawing.Size(132, 22)
        Me.ContextMenuItemTwo.Text = "New"
        '
        'ContextMenuItemThree
        '
        Me.ContextMenuItemThree.Image = CType(resources.GetObject("ContextMenuItemThree.Image"), System.Drawing.Image)
        Me.ContextMenuItemThree.Name = "ContextMenuItemThree"
        Me.ContextMenuItemThree.Size = New System.Drawing.Size(190, 22)
        Me.ContextMenuItemThree.Text = "Registry Key"
        '
        'ContextSeparatorTwo
        '
        Me.ContextSeparatorTwo.Name = "ContextSeparatorTwo"
        Me.ContextSeparatorTwo.Size = New System.Drawing.Size(187, 6)
        '
        'MenuItemOne
        '
        Me.MenuItemOne.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItemOne.Image = CType(resources.GetObject("MenuItemOne.Image"), System.Drawing.Image)
        Me.MenuItemOne.Name = "MenuItemOne"
        Me.MenuItemOne.Size = New System.Drawing.Size(190, 22)
        Me.MenuItemOne.Text = "Binary Value"
        '
        'MenuSeparatorOne
        '
        Me.MenuSeparatorOne.Name = "MenuSeparatorOne"
        Me.MenuSeparatorOne.Size = New System.Drawing.Size(187, 6)
        '
        'MenuItemTwo
        '
        Me.MenuItemTwo.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItemTwo.Image = CType(resources.GetObject("MenuItemTwo.Image"), System.Drawing.Image)
        Me.MenuItemTwo.Name = "MenuItemTwo"
        Me.MenuItemTwo.Size = New System.Drawing.Size(190, 22)
        Me.MenuItemTwo.Text = "String Value"
        '
        'MenuItemThree
        '
        Me.MenuItemThree.Font = New System.Drawing.Font("Arial Unicode MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuItemThree.Image = CType(resources.GetObject("MenuItemThree.Image"), System.Drawing.Image)
        Me.MenuItemThree.Name = "MenuItemThree"
        Me.MenuItemThree.Size = New System.Drawing.Size(190, 22)
        Me.MenuItemThree.Text = "Expandable String Value"
        '
        'MainSeparator
        '
        Me.MainSeparator.Name = "MainSeparator"
        Me.MainSeparator.Size = New System.Drawing.Size(187, 6)
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Font = New System.Drawing.Font("JFA IBM Barcode OMR", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileMenuItem.Image = CType(resources.GetObject("FileMenuItem.Image"), System.Drawing.Image)
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FileMenuItem.Text = "DWORD Value"
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Font = New System.Drawing.Font("Code3of9Free", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenMenuItem.Image = CType(resources.GetObject("OpenMenuItem.Image"), System.Drawing.Image)
        Me.OpenMenuItem.Name = "OpenMenuItem"
        Me.OpenMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.OpenMenuItem.Text = "Multi-String Value"
        '
        'ItemImages
        '
        Me.ItemImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ItemImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.ItemImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "registry.txt"
        '
        'ItemContextMenu
        '
        Me.ItemContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextFirstItem, Me.ContextFirstSeparator, Me.ContextSecondItem, Me.ContextThirdItem, Me.ContextSecondSeparator, Me.ContextFourthItem})
        Me.ItemContextMenu.Name = "ItemContextMenu"
        Me.ItemContextMenu.Size = New System.Drawing.Size(190, 104)
        '
        'ContextFirstItem
        '
        Me.ContextFirstItem.Image = CType(resources.GetObject("ContextFirstItem.Image"), System.Drawing.Image)
        Me.ContextFirstItem.Name = "ContextFirstItem"
        Me.ContextFirstItem.Size = New System.Drawing.Size(189, 22)
        Me.ContextFirstItem.Text = "Open in Tab"
        '
        'ContextFirstSeparator
        '
        Me.ContextFirstSeparator.Name = "ContextFirstSeparator"
        Me.ContextFirstSeparator.Size = New System.Drawing.Size(186, 6)
        '
        'ContextSecondItem
        '
        Me.ContextSecondItem.Image = Resources2.DeleteIcon16
        Me.ContextSecondItem.Name = "ContextSecondItem"
        Me.ContextSecondItem.Size = New System.Drawing.Size(189, 22)
        Me.ContextSecondItem.Text = "Delete"
        '
        'ContextThirdItem
        '
        Me.ContextThirdItem.Name = "ContextThirdItem"
        Me.ContextThirdItem.Size = New System.Drawing.Size(189, 22)
        Me.ContextThirdItem.Text = "Clear"
        '
        'ContextSecondSeparator
        '
        Me.ContextSecondSeparator.Name = "ContextSecondSeparator"
        Me.ContextSecondSeparator.Size = New System.Drawing.Size(186, 6)
        '
        'ContextFourthItem
        '
        Me.ContextFourthItem.Enabled = False
        Me.ContextFourthItem.Name = "ContextFourthItem"
        Me.ContextFourthItem.Size = New System.Drawing.Size(189, 22)
        Me.ContextFourthItem.Text = "Stop"
        '
        'ListContextMenu
        '
        Me.ListContextMenu.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListItemFirst, Me.ListItemEighth, Me.ListSeparatorThree, Me.ListItemNinth, Me.ListItemTenth, Me.ListSeparatorFour, Me.ListItemEleventh, Me.ListItemTwelfth})
        Me.ListContextMenu.Name = "ListContextMenu"
        Me.ListContextMenu.Size = New System.Drawing.Size(194, 148)
        '
        'ListItemFirst
        '
        Me.ListItemFirst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListItemSecond, Me.ListSeparator, Me.ListItemThird, Me.ListItemFourth, Me.ListItemFifth, Me.ListSeparatorTwo, Me.ListItemSixth, Me.ListItemSeventh})
        Me.ListItemFirst.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemFirst.Image = CType(resources.GetObject("ListItemFirst.Image"), System.Drawing.Image)
        Me.ListItemFirst.Name = "ListItemFirst"
        Me.ListItemFirst.Size = New System.Drawing.Size(193, 22)
        Me.ListItemFirst.Text = "Create"
        '
        'ListItemSecond
        '
        Me.ListItemSecond.Font = New System.Drawing.Font("Code39", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemSecond.Image = CType(resources.GetObject("ListItemSecond.Image"), System.Drawing.Image)
        Me.ListItemSecond.Name = "ListItemSecond"
        Me.ListItemSecond.Size = New System.Drawing.Size(190, 22)
        Me.ListItemSecond.Text = "Key"
        '
        'ListSeparator
        '
        Me.ListSeparator.Name = "ListSeparator"
        Me.ListSeparator.Size = New System.Drawing.Size(187, 6)
        '
        'ListItemThird
        '
        Me.ListItemThird.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemThird.Image = CType(resources.GetObject("ListItemThird.Image"), System.Drawing.Image)
        Me.ListItemThird.Name = "ListItemThird"
        Me.ListItemThird.Size = New System.Drawing.Size(190, 22)
        Me.ListItemThird.Text = "Binary Value"
        '
        'ListItemFourth
        '
        Me.ListItemFourth.Font = New System.Drawing.Font("Coda", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemFourth.Image = CType(resources.GetObject("ListItemFourth.Image"), System.Drawing.Image)
        Me.ListItemFourth.Name = "ListItemFourth"
        Me.ListItemFourth.Size = New System.Drawing.Size(190, 22)
        Me.ListItemFourth.Text = "Expandable String Value"
        '
        'ListItemFifth
        '
        Me.ListItemFifth.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemFifth.Image = CType(resources.GetObject("ListItemFifth.Image"), System.Drawing.Image)
        Me.ListItemFifth.Name = "ListItemFifth"
        Me.ListItemFifth.Size = New System.Drawing.Size(190, 22)
        Me.ListItemFifth.Text = "String Value"
        '
        'ListSeparatorTwo
        '
        Me.ListSeparatorTwo.Name = "ListSeparatorTwo"
        Me.ListSeparatorTwo.Size = New System.Drawing.Size(187, 6)
        '
        'ListItemSixth
        '
        Me.ListItemSixth.Font = New System.Drawing.Font("Code39Mod43", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemSixth.Image = CType(resources.GetObject("ListItemSixth.Image"), System.Drawing.Image)
        Me.ListItemSixth.Name = "ListItemSixth"
        Me.ListItemSixth.Size = New System.Drawing.Size(190, 22)
        Me.ListItemSixth.Text = "DWORD Value"
        '
        'ListItemSeventh
        '
        Me.ListItemSeventh.Font = New System.Drawing.Font("Code39AzaleaMono", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItemSeventh.Image = CType(resources.GetObject("ListItemSeventh.Image"), System.Drawing.Image)
        Me.ListItemSeventh.Name = "ListItemSeventh"
        Me.ListItemSeventh.Size = New System.Drawing.Size(190, 22)
        Me.ListItemSeventh.Text = "Multi-String Value"
        '
        'ListItemEighth
        '
        Me.ListItemEighth.Image = CType(resources.GetObject("ListItemEighth.Image"), System.Drawing.Image)
        Me.ListItemEighth.Name = "ListItemEighth"
        Me.ListItemEighth.Size = New System.Drawing.Size(193, 22)
        Me.ListItemEighth.Text = "Permission"
        '
        'ListSeparatorThree
        '
        Me.ListSeparatorThree.Name = "ListSeparatorThree"
        Me.ListSeparatorThree.Size = New System.Drawing.Size(190, 6)
        '
        'ListItemNinth
        '
        Me.ListItemNinth.Name = "ListItemNinth"
        Me.ListItemNinth.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.ListItemNinth.Size = New System.Drawing.Size(193, 22)
        Me.ListItemNinth.Text = "Delete"
        '
        'ListItemTenth
        '
        Me.ListItemTenth.Name = "ListItemTenth"
        Me.ListItemTenth.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.ListItemTenth.Size = New System.Drawing.Size(193, 22)
        Me.ListItemTenth.Text = "Rename"
        '
        'ListSeparatorFour
        '
        Me.ListSeparatorFour.Name = "ListSeparatorFour"
        Me.ListSeparatorFour.Size = New System.Drawing.Size(190, 6)
        '
        'ListItemEleventh
        '
        Me.ListItemEleventh.Image = CType(resources.GetObject("ListItemEleventh.Image"), System.Drawing.Image)
        Me.ListItemEleventh.Name = "ListItemEleventh"
        Me.ListItemEleventh.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ListItemEleventh.Size = New System.Drawing.Size(193, 22)
        Me.ListItemEleventh.Text = "Add Favorite"
        '
        'ListItemTwelfth
        '
        Me.ListItemTwelfth.Name = "ListItemTwelfth"
        Me.ListItemTwelfth.Size = New System.Drawing.Size(193, 22)
        Me.ListItemTwelfth.Text = "Copy Key Name"
        '
        'TreeImages
        '
        Me.TreeImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.TreeImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.TreeImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'ValueContextMenu
        '
        Me.ValueContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccessRegistryItem, Me.ValueMenuSeparatorOne, Me.CreateValueMenuItem, Me.DeleteValueMenuItem, Me.RenameValueMenuItem, Me.ValueMenuSeparatorTwo, Me.PasteValuesMenuItem})
        Me.ValueContextMenu.Name = "ValueContextMenu"
        Me.ValueContextMenu.Size = New System.Drawing.Size(176, 126)
        '
        'AccessRegistryItem
        '
        Me.AccessRegistryItem.Image = CType(resources.GetObject("AccessRegistryItem.Image"), System.Drawing.Image)
        Me.AccessRegistryItem.Name = "AccessRegistryItem"
        Me.AccessRegistryItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AccessRegistryItem.Size = New System.Drawing.Size(175, 22)
        Me.AccessRegistryItem.Text = "Modify"
        '
        'ValueMenuSeparatorOne
        '
        Me.ValueMenuSeparatorOne.Name = "ValueMenuSeparatorOne"
        Me.ValueMenuSeparatorOne.Size = New System.Drawing.Size(172, 6)
        '
        'CreateValueMenuItem
        '
        Me.CreateValueMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateKeyMenuItem, Me.CreateSeparatorOne, Me.CreateBinaryMenuItem, Me.CreateSeparatorTwo, Me.CreateExpandableMenuItem, Me.CreateStringMenuItem, Me.CreateSeparatorThree, Me.CreateDwordMenuItem, Me.CreateQwordMenuItem})
        Me.CreateValueMenuItem.Image = CType(resources.GetObject("CreateValueMenuItem.Image"), System.Drawing.Image)
        Me.CreateValueMenuItem.Name = "CreateValueMenuItem"
        Me.CreateValueMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CreateValueMenuItem.Text = "Create"
        '
        'CreateKeyMenuItem
        '
        Me.CreateKeyMenuItem.Image = CType(resources.GetObject("CreateKeyMenuItem.Image"), System.Drawing.Image)
        Me.CreateKeyMenuItem.Name = "CreateKeyMenuItem"
        Me.CreateKeyMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateKeyMenuItem.Text = "Registry Key..."
        '
        'CreateSeparatorOne
        '
        Me.CreateSeparatorOne.Name = "CreateSeparatorOne"
        Me.CreateSeparatorOne.Size = New System.Drawing.Size(187, 6)
        '
        'CreateBinaryMenuItem
        '
        Me.CreateBinaryMenuItem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateBinaryMenuItem.Image = CType(resources.GetObject("CreateBinaryMenuItem.Image"), System.Drawing.Image)
        Me.CreateBinaryMenuItem.Name = "CreateBinaryMenuItem"
        Me.CreateBinaryMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateBinaryMenuItem.Text = "Binary Value"
        '
        'CreateSeparatorTwo
        '
        Me.CreateSeparatorTwo.Name = "CreateSeparatorTwo"
        Me.CreateSeparatorTwo.Size = New System.Drawing.Size(187, 6)
        '
        'CreateExpandableMenuItem
        '
        Me.CreateExpandableMenuItem.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateExpandableMenuItem.Image = CType(resources.GetObject("CreateExpandableMenuItem.Image"), System.Drawing.Image)
        Me.CreateExpandableMenuItem.Name = "CreateExpandableMenuItem"
        Me.CreateExpandableMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateExpandableMenuItem.Text = "Expandable String Value"
        '
        'CreateStringMenuItem
        '
        Me.CreateStringMenuItem.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateStringMenuItem.Image = CType(resources.GetObject("CreateStringMenuItem.Image"), System.Drawing.Image)
        Me.CreateStringMenuItem.Name = "CreateStringMenuItem"
        Me.CreateStringMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateStringMenuItem.Text = "String Value"
        '
        'CreateSeparatorThree
        '
        Me.CreateSeparatorThree.Name = "CreateSeparatorThree"
        Me.CreateSeparatorThree.Size = New System.Drawing.Size(187, 6)
        '
        'CreateDwordMenuItem
        '
        Me.CreateDwordMenuItem.Font = New System.Drawing.Font("Code39Mod43", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateDwordMenuItem.Image = CType(resources.GetObject("CreateDwordMenuItem.Image"), System.Drawing.Image)
        Me.CreateDwordMenuItem.Name = "CreateDwordMenuItem"
        Me.CreateDwordMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateDwordMenuItem.Text = "DWORD (32-bit) Value"
        '
        'CreateQwordMenuItem
        '
        Me.CreateQwordMenuItem.Font = New System.Drawing.Font("Code39AzaleaMono", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateQwordMenuItem.Image = CType(resources.GetObject("CreateQwordMenuItem.Image"), System.Drawing.Image)
        Me.CreateQwordMenuItem.Name = "CreateQwordMenuItem"
        Me.CreateQwordMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CreateQwordMenuItem.Text = "QWORD (64-bit) Value"
        '
        'DeleteValueMenuItem
        '
        Me.DeleteValueMenuItem.Name = "DeleteValueMenuItem"
        Me.DeleteValueMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.DeleteValueMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DeleteValueMenuItem.Text = "Delete"
        '
        'RenameValueMenuItem
        '
        Me.RenameValueMenuItem.Name = "RenameValueMenuItem"
        Me.RenameValueMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.RenameValueMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.RenameValueMenuItem.Text = "Rename"
        '
        'ValueMenuSeparatorTwo
        '
        Me.ValueMenuSeparatorTwo.Name = "ValueMenuSeparatorTwo"
        Me.ValueMenuSeparatorTwo.Size = New System.Drawing.Size(172, 6)
        '
        'PasteValuesMenuItem
        '
        Me.PasteValuesMenuItem.Name = "PasteValuesMenuItem"
        Me.PasteValuesMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteValuesMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.PasteValuesMenuItem.Text = "Paste Key Values"
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.MainTabControl)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 53)
        Me.MainPanel.Name = "E"
        Me.MainPanel.Size = New System.Drawing.Size(784, 487)
        Me.MainPanel.TabIndex = 9
        '
        'MainTabControl
        '
        Me.MainTabControl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MainTabControl.Appearance.Options.UseBackColor = True
        Me.MainTabControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.HeaderButtons = DevExpress.XtraTab.TabButtons.None
        Me.MainTabControl.Location = New System.Drawing.Point(2, 2)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.PaintStyleName = "Flat"
        Me.MainTabControl.SelectedTabPage = Me.EditorTabPage
        Me.MainTabControl.Size = New System.Drawing.Size(780, 483)
        Me.MainTabControl.TabIndex = 0
        Me.MainTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.EditorTabPage, Me.OptionsTabPage})
        Me.MainTabControl.Text = "XtraTabControl1"
        '
        'EditorTabPage
        '
        Me.EditorTabPage.Controls.Add(Me.EditorSplitContainer)
        Me.EditorTabPage.Image = CType(resources.GetObject("EditorTabPage.Image"), System.Drawing.Image)
        Me.EditorTabPage.Name = "EditorTabPage"
        Me.EditorTabPage.Size = New System.Drawing.Size(771, 451)
        Me.EditorTabPage.Text = "Registry Editor"
        '
        'EditorSplitContainer
        '
        Me.EditorSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditorSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.EditorSplitContainer.Name = "EditorSplitContainer"
        '
        'EditorSplitContainer.Panel1
        '
        Me.EditorSplitContainer.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.EditorSplitContainer.Panel1.Controls.Add(Me.ButtonPanel)
        Me.EditorSplitContainer.Panel1.Text = "Navigator"
        '
        'EditorSplitContainer.Panel2
        '
        Me.EditorSplitContainer.Panel2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.EditorSplitContainer.Panel2.Controls.Add(Me.ValueListView)
        Me.EditorSplitContainer.Panel2.Text = "Panel2"
        Me.EditorSplitContainer.Size = New System.Drawing.Size(771, 451)
        Me.EditorSplitContainer.SplitterPosition = 200
        Me.EditorSplitContainer.TabIndex = 5
        Me.EditorSplitContainer.Text = "Separator"
        '
        'ButtonPanel
        '
        Me.ButtonPanel.Controls.Add(Me.KeyTreeView)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel.Name = "ButtonPanel"
        Me.ButtonPanel.Size = New System.Drawing.Size(200, 451)
        Me.ButtonPanel.TabIndex = 0
        '
        'KeyTreeView
        '
        Me.KeyTreeView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KeyTreeView.ContextMenuStrip = Me.ListContextMenu
        Me.KeyTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeyTreeView.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyTreeView.FullRowSelect = True
        Me.KeyTreeView.HideSelection = False
        Me.KeyTreeView.HotTracking = True
        Me.KeyTreeView.ImageIndex = 0
        Me.KeyTreeView.ImageList = Me.TreeImages
        Me.KeyTreeView.Indent = 19
        Me.KeyTreeView.Location = New System.Drawing.Point(2, 2)
        Me.KeyTreeView.Name = "KeyTreeView"
        Me.KeyTreeView.SelectedImageIndex = 0
        Me.KeyTreeView.Size = New System.Drawing.Size(196, 447)
        Me.KeyTreeView.TabIndex = 2
        '
        'ValueListView
        '
        Me.ValueListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ValueListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumnHeader, Me.TypeColumnHeader, Me.DataColumnHeader})
        Me.ValueListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ValueListView.Location = New System.Drawing.Point(0, 0)
        Me.ValueListView.Name = "ValueListView"
        Me.ValueListView.Size = New System.Drawing.Size(565, 451)
        Me.ValueListView.SmallImageList = Me.ItemImages
        Me.ValueListView.TabIndex = 1
        Me.ValueListView.UseCompatibleStateImageBehavior = False
        Me.ValueListView.View = System.Windows.Forms.View.Details
        '
        'NameColumnHeader
        '
        Me.NameColumnHeader.Text = "Name"
        Me.NameColumnHeader.Width = 187
        '
        'TypeColumnHeader
        '
        Me.TypeColumnHeader.Text = "Type"
        Me.TypeColumnHeader.Width = 120
        '
        'DataColumnHeader
        '
        Me.DataColumnHeader.Text = "Data"
        Me.DataColumnHeader.Width = 192
        '
        'OptionsTabPage
        '
        Me.OptionsTabPage.Controls.Add(Me.ResultsList)
        Me.OptionsTabPage.Controls.Add(Me.OptionsGroup)
        Me.OptionsTabPage.Controls.Add(Me.BottomPanel)
        Me.OptionsTabPage.Image = CType(resources.GetObject("OptionsTabPage.Image"), System.Drawing.Image)
        Me.OptionsTabPage.Name = "OptionsTabPage"
        Me.OptionsTabPage.Size = New System.Drawing.Size(771, 451)
        Me.OptionsTabPage.Text = "Options"
        '
        'ResultsList
        '
        ColumnFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape1.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ColumnFormatStyle1.BorderCornerShape = BorderCornerShape1
        BorderCornerShape2.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ColumnFormatStyle1.HeaderBorderCornerShape = BorderCornerShape2
        Me.ResultsList.ColumnFormatStyle = ColumnFormatStyle1
        ListViewColumn1.FooterText = ""
        ListViewColumn1.HeaderText = ""
        ListViewColumn1.Width = 171
        ListViewColumn2.FooterText = ""
        ListViewColumn2.HeaderText = ""
        ListViewColumn2.Width = 146
        ListViewColumn3.FooterText = ""
        ListViewColumn3.HeaderText = ""
        ListViewColumn3.Width = 271
        Me.ResultsList.Columns.AddRange(New Object() {ListViewColumn1, ListViewColumn2, ListViewColumn3})
        Me.ResultsList.ColumnSpacing = 3
        Me.ResultsList.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ResultsList.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.ResultsList.ContentPanel.Name = ""
        Me.ResultsList.ContentPanel.Size = New System.Drawing.Size(767, 322)
        Me.ResultsList.ContentPanel.TabIndex = 3
        Me.ResultsList.ContentPanel.TabStop = False
        Me.ResultsList.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsList.Footer = False
        BorderCornerShape3.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ControlFormatStyle1.BorderCornerShape = BorderCornerShape3
        Me.ResultsList.FormatStyle = ControlFormatStyle1
        GroupFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape4.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        GroupFormatStyle1.BorderCornerShape = BorderCornerShape4
        Me.ResultsList.GroupFormatStyle = GroupFormatStyle1
        Me.ResultsList.Location = New System.Drawing.Point(0, 125)
        Me.ResultsList.Name = "ResultsList"
        Me.ResultsList.Size = New System.Drawing.Size(771, 326)
        Me.ResultsList.TabIndex = 11
        Me.ResultsList.Text = "ListView1"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.SearchProgressBar)
        Me.OptionsGroup.Controls.Add(Me.SearchButton)
        Me.OptionsGroup.Controls.Add(Me.StartKeyEdit)
        Me.OptionsGroup.Controls.Add(Me.MatchWholeCheck)
        Me.OptionsGroup.Controls.Add(Me.MatchCaseCheck)
        Me.OptionsGroup.Controls.Add(Me.SearchKeysCheck)
        Me.OptionsGroup.Controls.Add(Me.SearchValuesCheck)
        Me.OptionsGroup.Controls.Add(Me.SearchDataCheck)
        Me.OptionsGroup.Controls.Add(Me.SearchTextLabel)
        Me.OptionsGroup.Controls.Add(Me.SearchTextBox)
        Me.OptionsGroup.Controls.Add(Me.ResultsLabel)
        Me.OptionsGroup.Controls.Add(Me.RootKeyCombo)
        Me.OptionsGroup.Controls.Add(Me.RootKeyLabel)
        Me.OptionsGroup.Controls.Add(Me.TitleLabel)
        Me.OptionsGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.OptionsGroup.Location = New System.Drawing.Point(0, 0)
        Me.OptionsGroup.LookAndFeel.SkinName = "pkwDarkChocolate"
        Me.OptionsGroup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(771, 125)
        Me.OptionsGroup.TabIndex = 10
        Me.OptionsGroup.Text = "Settings"
        '
        'SearchProgressBar
        '
        Me.SearchProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchProgressBar.EditValue = 0
        Me.SearchProgressBar.Location = New System.Drawing.Point(517, 0)
        Me.SearchProgressBar.Name = "SearchProgressBar"
        Me.SearchProgressBar.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.SearchProgressBar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SearchProgressBar.Properties.MarqueeAnimationSpeed = 25
        Me.SearchProgressBar.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.SearchProgressBar.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.SearchProgressBar.Size = New System.Drawing.Size(255, 18)
        Me.SearchProgressBar.TabIndex = 0
        Me.SearchProgressBar.Visible = False
        '
        'SearchButton
        '
        Me.SearchButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchButton.Image = Resources2.ScanIcon16
        Me.SearchButton.Location = New System.Drawing.Point(628, 24)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(131, 31)
        Me.SearchButton.TabIndex = 14
        Me.SearchButton.Text = "SEARCH"
        '
        'StartKeyEdit
        '
        Me.StartKeyEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartKeyEdit.Location = New System.Drawing.Point(83, 29)
        Me.StartKeyEdit.Name = "StartKeyEdit"
        Me.StartKeyEdit.Size = New System.Drawing.Size(533, 20)
        Me.StartKeyEdit.TabIndex = 13
        '
        'MatchWholeCheck
        '
        Me.MatchWholeCheck.Location = New System.Drawing.Point(444, 96)
        Me.MatchWholeCheck.Name = "MatchWholeCheck"
        Me.MatchWholeCheck.Properties.Caption = "Match whole string"
        Me.MatchWholeCheck.Size = New System.Drawing.Size(149, 18)
        Me.MatchWholeCheck.TabIndex = 12
        '
        'MatchCaseCheck
        '
        Me.MatchCaseCheck.Location = New System.Drawing.Point(339, 96)
        Me.MatchCaseCheck.Name = "MatchCaseCheck"
        Me.MatchCaseCheck.Properties.Caption = "Match case"
        Me.MatchCaseCheck.Size = New System.Drawing.Size(95, 18)
        Me.MatchCaseCheck.TabIndex = 11
        '
        'SearchKeysCheck
        '
        Me.SearchKeysCheck.Location = New System.Drawing.Point(234, 96)
        Me.SearchKeysCheck.Name = "SearchKeysCheck"
        Me.SearchKeysCheck.Properties.Caption = "Keys"
        Me.SearchKeysCheck.Size = New System.Drawing.Size(49, 18)
        Me.SearchKeysCheck.TabIndex = 10
        '
        'SearchValuesCheck
        '
        Me.SearchValuesCheck.EditValue = True
        Me.SearchValuesCheck.Location = New System.Drawing.Point(162, 96)
        Me.SearchValuesCheck.Name = "SearchValuesCheck"
        Me.SearchValuesCheck.Properties.Caption = "Values"
        Me.SearchValuesCheck.Size = New System.Drawing.Size(53, 18)
        Me.SearchValuesCheck.TabIndex = 9
        '
        'SearchDataCheck
        '
        Me.SearchDataCheck.EditValue = True
        Me.SearchDataCheck.Location = New System.Drawing.Point(112, 96)
        Me.SearchDataCheck.Name = "SearchDataCheck"
        Me.SearchDataCheck.Properties.Caption = "Data"
        Me.SearchDataCheck.Size = New System.Drawing.Size(53, 18)
        Me.SearchDataCheck.TabIndex = 8
        '
        'SearchTextLabel
        '
        Me.SearchTextLabel.Location = New System.Drawing.Point(7, 98)
        Me.SearchTextLabel.Name = "SearchTextLabel"
        Me.SearchTextLabel.Size = New System.Drawing.Size(77, 13)
        Me.SearchTextLabel.TabIndex = 7
        Me.SearchTextLabel.Text = "Match"
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchTextBox.Location = New System.Drawing.Point(320, 63)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(439, 20)
        Me.SearchTextBox.TabIndex = 6
        '
        'ResultsLabel
        '
        Me.ResultsLabel.Location = New System.Drawing.Point(271, 66)
        Me.ResultsLabel.Name = "ResultsLabel"
        Me.ResultsLabel.Size = New System.Drawing.Size(37, 13)
        Me.ResultsLabel.TabIndex = 5
        Me.ResultsLabel.Text = "Find in:"
        '
        'RootKeyCombo
        '
        Me.RootKeyCombo.EditValue = ""
        Me.RootKeyCombo.Location = New System.Drawing.Point(83, 63)
        Me.RootKeyCombo.Name = "RootKeyCombo"
        Me.RootKeyCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RootKeyCombo.Properties.Items.AddRange(New Object() {"", "HKEY_CLASSES_ROOT", "HKEY_CURRENT_USER", "HKEY_LOCAL_MACHINE", "HKEY_USERS", "HKEY_CURRENT_CONFIG"})
        Me.RootKeyCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.RootKeyCombo.Size = New System.Drawing.Size(178, 20)
        Me.RootKeyCombo.TabIndex = 3
        '
        'RootKeyLabel
        '
        Me.RootKeyLabel.Location = New System.Drawing.Point(7, 66)
        Me.RootKeyLabel.Name = "RootKeyLabel"
        Me.RootKeyLabel.Size = New System.Drawing.Size(61, 13)
        Me.RootKeyLabel.TabIndex = 1
        Me.RootKeyLabel.Text = "Repository"
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(7, 32)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(53, 13)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Name:"
        '
        'BottomPanel
        '
        Me.BottomPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BottomPanel.Location = New System.Drawing.Point(-1, 367)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(622, 24)
        Me.BottomPanel.TabIndex = 6
        '
        'LookAndFeel
        '
        Me.LookAndFeel.LookAndFeel.SkinName = "The Asphalt World"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Controls.Add(Me.TopDock)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("SkinName", My.MySettings.Default, "ᣳᙂ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Location = My.MySettings.Default.Position
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SharpReg"
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditorOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditorTwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        Me.ItemContextMenu.ResumeLayout(False)
        Me.ListContextMenu.ResumeLayout(False)
        Me.ValueContextMenu.ResumeLayout(False)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.EditorTabPage.ResumeLayout(False)
        CType(Me.EditorSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditorSplitContainer.ResumeLayout(False)
        CType(Me.ButtonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.OptionsTabPage.ResumeLayout(False)
        CType(Me.ResultsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.SearchProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartKeyEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchWholeCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchCaseCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchKeysCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchValuesCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchDataCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchTextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RootKeyCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
