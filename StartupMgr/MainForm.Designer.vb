Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ' The controls the code names that no other part of the form declares.
    Friend WithEvents BarsManager As DevExpress.XtraBars.BarManager
    Friend WithEvents SmallImageList As System.Windows.Forms.ImageList
    Friend WithEvents LargeImageList As System.Windows.Forms.ImageList
    Friend WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ox As System.Windows.Forms.PictureBox
    Friend WithEvents EvalItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents EvalItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents EvalItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents tbareEnableAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tbareDisableAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᝑᙂ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᝋᙂ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᣟ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᤅ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᣱ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᝯᙂ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ᣥ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ឃᙂ As DevExpress.XtraBars.BarButtonItem

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BarsManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.TopBar = New DevExpress.XtraBars.Bar
        Me.BottomBar = New DevExpress.XtraBars.Bar
        Me.BarDockTop = New DevExpress.XtraBars.BarDockControl
        Me.BarDockBottom = New DevExpress.XtraBars.BarDockControl
        Me.BarDockLeft = New DevExpress.XtraBars.BarDockControl
        Me.BarDockRight = New DevExpress.XtraBars.BarDockControl
        Me.ToolbarButton11 = New DevExpress.XtraBars.BarButtonItem
        Me.ot = New DevExpress.XtraBars.BarButtonItem
        Me.ᝑᙂ = New DevExpress.XtraBars.BarButtonItem
        Me.ᝋᙂ = New DevExpress.XtraBars.BarButtonItem
        Me.tbareEnableAll = New DevExpress.XtraBars.BarButtonItem
        Me.tbareDisableAll = New DevExpress.XtraBars.BarButtonItem
        Me.SettingsButton = New DevExpress.XtraBars.BarButtonItem
        Me.ToolButton = New DevExpress.XtraBars.BarButtonItem
        Me.AboutButton = New DevExpress.XtraBars.BarButtonItem
        Me.ButtonGroup = New DevExpress.XtraBars.BarSubItem
        Me.ឃᙂ = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton4 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton5 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton6 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton7 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton8 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton9 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton10 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton13 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton3 = New DevExpress.XtraBars.BarButtonItem
        Me.ᤅ = New DevExpress.XtraBars.BarButtonItem
        Me.ᣱ = New DevExpress.XtraBars.BarButtonItem
        Me.ᝯᙂ = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton1 = New DevExpress.XtraBars.BarButtonItem
        Me.ᣟ = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton2 = New DevExpress.XtraBars.BarButtonItem
        Me.ToolbarButton12 = New DevExpress.XtraBars.BarButtonItem
        Me.ᣥ = New DevExpress.XtraBars.BarButtonItem
        Me.StatusItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.StatusItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.EvalItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.EvalItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.EvalItem3 = New DevExpress.XtraBars.BarStaticItem
        Me.SmallImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LargeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ItemList = New LidorSystems.IntegralUI.Lists.ListView
        Me.DockingManager = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanelHost = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockContainer = New DevExpress.XtraBars.Docking.ControlContainer
        Me.imgIcon = New System.Windows.Forms.PictureBox
        Me.StatusLabel1 = New DevExpress.XtraEditors.LabelControl
        Me.StatusLabel2 = New DevExpress.XtraEditors.LabelControl
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.StatusLabel9 = New DevExpress.XtraEditors.LabelControl
        Me.BannerPanel = New System.Windows.Forms.Panel
        Me.ox = New System.Windows.Forms.PictureBox
        Me.StatusPicture = New System.Windows.Forms.PictureBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.HelpBrowser = New System.Windows.Forms.WebBrowser
        CType(Me.BarsManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockingManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanelHost.SuspendLayout()
        Me.DockContainer.SuspendLayout()
        Me.BannerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarsManager
        '
        Me.BarsManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.TopBar, Me.BottomBar})
        Me.BarsManager.DockControls.Add(Me.BarDockTop)
        Me.BarsManager.DockControls.Add(Me.BarDockBottom)
        Me.BarsManager.DockControls.Add(Me.BarDockLeft)
        Me.BarsManager.DockControls.Add(Me.BarDockRight)
        Me.BarsManager.Form = Me
        Me.BarsManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ToolbarButton11, Me.ot, Me.ᝑᙂ, Me.ᝋᙂ, Me.tbareEnableAll, Me.tbareDisableAll, Me.SettingsButton, Me.ToolButton, Me.AboutButton, Me.ButtonGroup, Me.ឃᙂ, Me.ToolbarButton4, Me.ToolbarButton5, Me.ToolbarButton6, Me.ToolbarButton7, Me.ToolbarButton8, Me.ToolbarButton9, Me.ToolbarButton10, Me.ToolbarButton13, Me.ToolbarButton3, Me.ᤅ, Me.ᣱ, Me.ᝯᙂ, Me.ToolbarButton1, Me.ᣟ, Me.ToolbarButton2, Me.ToolbarButton12, Me.ᣥ, Me.StatusItem2, Me.StatusItem1, Me.EvalItem1, Me.EvalItem2, Me.EvalItem3})
        Me.BarsManager.MaxItemId = 33
        Me.BarsManager.StatusBar = Me.BottomBar
        '
        'TopBar
        '
        Me.TopBar.BarName = "Tools"
        Me.TopBar.DockCol = 0
        Me.TopBar.DockRow = 0
        Me.TopBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.TopBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton11), New DevExpress.XtraBars.LinkPersistInfo(Me.ot), New DevExpress.XtraBars.LinkPersistInfo(Me.ᝑᙂ), New DevExpress.XtraBars.LinkPersistInfo(Me.ᝋᙂ), New DevExpress.XtraBars.LinkPersistInfo(Me.tbareEnableAll, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tbareDisableAll), New DevExpress.XtraBars.LinkPersistInfo(Me.SettingsButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.ButtonGroup), New DevExpress.XtraBars.LinkPersistInfo(Me.AboutButton, True)})
        Me.TopBar.Text = "Tools"
        '
        'BottomBar
        '
        Me.BottomBar.BarName = "Status"
        Me.BottomBar.DockCol = 0
        Me.BottomBar.DockRow = 0
        Me.BottomBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.BottomBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.EvalItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.EvalItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.EvalItem3)})
        Me.BottomBar.OptionsBar.DrawSizeGrip = True
        Me.BottomBar.Text = "Status"
        '
        'bar items
        '
        Me.ToolbarButton11.Caption = Messages._TOGGLE_CONTEXT_ENABLED
        Me.ToolbarButton11.Id = 0
        Me.ToolbarButton11.Name = "ToolbarButton11"
        Me.ot.Caption = "Remove"
        Me.ot.Id = 1
        Me.ot.Name = "ot"
        Me.ᝑᙂ.Caption = "Details"
        Me.ᝑᙂ.Id = 2
        Me.ᝑᙂ.Name = "ᝑᙂ"
        Me.ᝋᙂ.Caption = "Look Up Online"
        Me.ᝋᙂ.Id = 3
        Me.ᝋᙂ.Name = "ᝋᙂ"
        Me.tbareEnableAll.Caption = Messages._GREP_CONTEXT_MGR_ENABLE_ALL_ENTRIES
        Me.tbareEnableAll.Id = 4
        Me.tbareEnableAll.Name = "tbareEnableAll"
        Me.tbareDisableAll.Caption = Messages._GREP_CONTEXT_MGR_DISABLE_ALL_ENTRIES
        Me.tbareDisableAll.Id = 5
        Me.tbareDisableAll.Name = "tbareDisableAll"
        Me.SettingsButton.Caption = "Options"
        Me.SettingsButton.Id = 6
        Me.SettingsButton.Name = "SettingsButton"
        Me.ToolButton.Caption = "Tweak UI"
        Me.ToolButton.Id = 7
        Me.ToolButton.Name = "ToolButton"
        Me.AboutButton.Caption = "About"
        Me.AboutButton.Id = 8
        Me.AboutButton.Name = "AboutButton"
        Me.ButtonGroup.Caption = "More"
        Me.ButtonGroup.Id = 9
        Me.ButtonGroup.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ឃᙂ), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton4), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton5), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton6), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton7), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton8), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton9), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton10), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton13, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton3), New DevExpress.XtraBars.LinkPersistInfo(Me.ᤅ), New DevExpress.XtraBars.LinkPersistInfo(Me.ᣱ), New DevExpress.XtraBars.LinkPersistInfo(Me.ᝯᙂ), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton1), New DevExpress.XtraBars.LinkPersistInfo(Me.ᣟ, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton2), New DevExpress.XtraBars.LinkPersistInfo(Me.ToolbarButton12, True)})
        Me.ButtonGroup.Name = "ButtonGroup"
        Me.ឃᙂ.Caption = "Startup Manager"
        Me.ឃᙂ.Id = 10
        Me.ឃᙂ.Name = "ឃᙂ"
        Me.ToolbarButton4.Caption = "Command Clipper"
        Me.ToolbarButton4.Id = 11
        Me.ToolbarButton4.Name = "ToolbarButton4"
        Me.ToolbarButton5.Caption = "Computer Management"
        Me.ToolbarButton5.Id = 12
        Me.ToolbarButton5.Name = "ToolbarButton5"
        Me.ToolbarButton6.Caption = "Explorer"
        Me.ToolbarButton6.Id = 13
        Me.ToolbarButton6.Name = "ToolbarButton6"
        Me.ToolbarButton7.Caption = "Notepad"
        Me.ToolbarButton7.Id = 14
        Me.ToolbarButton7.Name = "ToolbarButton7"
        Me.ToolbarButton8.Caption = "Registry Editor"
        Me.ToolbarButton8.Id = 15
        Me.ToolbarButton8.Name = "ToolbarButton8"
        Me.ToolbarButton9.Caption = "Services"
        Me.ToolbarButton9.Id = 16
        Me.ToolbarButton9.Name = "ToolbarButton9"
        Me.ToolbarButton10.Caption = "Tweak UI"
        Me.ToolbarButton10.Id = 17
        Me.ToolbarButton10.Name = "ToolbarButton10"
        Me.ToolbarButton13.Caption = "Help"
        Me.ToolbarButton13.Id = 18
        Me.ToolbarButton13.Name = "ToolbarButton13"
        Me.ToolbarButton3.Caption = "Homepage"
        Me.ToolbarButton3.Id = 19
        Me.ToolbarButton3.Name = "ToolbarButton3"
        Me.ᤅ.Caption = "Web Page 1"
        Me.ᤅ.Id = 20
        Me.ᤅ.Name = "ᤅ"
        Me.ᣱ.Caption = "Web Page 2"
        Me.ᣱ.Id = 21
        Me.ᣱ.Name = "ᣱ"
        Me.ᝯᙂ.Caption = "Web Page 3"
        Me.ᝯᙂ.Id = 22
        Me.ᝯᙂ.Name = "ᝯᙂ"
        Me.ToolbarButton1.Caption = "Web Page 4"
        Me.ToolbarButton1.Id = 23
        Me.ToolbarButton1.Name = "ToolbarButton1"
        Me.ᣟ.Caption = "About and Registration"
        Me.ᣟ.Id = 24
        Me.ᣟ.Name = "ᣟ"
        Me.ToolbarButton2.Caption = "About Startup Manager"
        Me.ToolbarButton2.Id = 25
        Me.ToolbarButton2.Name = "ToolbarButton2"
        Me.ToolbarButton12.Caption = "Exit"
        Me.ToolbarButton12.Id = 26
        Me.ToolbarButton12.Name = "ToolbarButton12"
        Me.ᣥ.Caption = ""
        Me.ᣥ.Id = 27
        Me.ᣥ.Name = "ᣥ"
        Me.StatusItem2.Id = 28
        Me.StatusItem2.Name = "StatusItem2"
        Me.StatusItem1.Id = 29
        Me.StatusItem1.Name = "StatusItem1"
        Me.EvalItem1.Caption = "Unregistered version"
        Me.EvalItem1.Id = 30
        Me.EvalItem1.Name = "EvalItem1"
        Me.EvalItem2.Caption = "Evaluation copy"
        Me.EvalItem2.Id = 31
        Me.EvalItem2.Name = "EvalItem2"
        Me.EvalItem3.Caption = "Register from About"
        Me.EvalItem3.Id = 32
        Me.EvalItem3.Name = "EvalItem3"
        '
        'SmallImageList
        '
        Me.SmallImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.SmallImageList.ImageSize = New System.Drawing.Size(16, 16)
        '
        'LargeImageList
        '
        Me.LargeImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.LargeImageList.ImageSize = New System.Drawing.Size(32, 32)
        '
        'ItemList: name, publisher, context, file, type and section
        '
        Me.ItemList.CheckBoxes = True
        Me.ItemList.Columns.Add(New LidorSystems.IntegralUI.Lists.ListViewColumn With {.HeaderText = "Name", .Width = 170})
        Me.ItemList.Columns.Add(New LidorSystems.IntegralUI.Lists.ListViewColumn With {.HeaderText = "Publisher", .Width = 130})
        Me.ItemList.Columns.Add(New LidorSystems.IntegralUI.Lists.ListViewColumn With {.HeaderText = "Context", .Width = 60})
        Me.ItemList.Columns.Add(New LidorSystems.IntegralUI.Lists.ListViewColumn With {.HeaderText = "File", .Width = 220})
        Me.ItemList.Columns.Add(New LidorSystems.IntegralUI.Lists.ListViewColumn With {.HeaderText = "Type | Section", .Width = 260})
        Me.ItemList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemList.ImageList = Me.SmallImageList
        Me.ItemList.Name = "ItemList"
        Me.ItemList.TabIndex = 0
        '
        'DockingManager
        '
        Me.DockingManager.Form = Me
        Me.DockingManager.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanelHost})
        '
        'DockPanelHost
        '
        Me.DockPanelHost.Controls.Add(Me.DockContainer)
        Me.DockPanelHost.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelHost.ID = New System.Guid("6f0d8a52-3f4e-4c1b-9d43-014a7e5b2c10")
        Me.DockPanelHost.Name = "DockPanelHost"
        Me.DockPanelHost.OriginalSize = New System.Drawing.Size(260, 200)
        Me.DockPanelHost.Size = New System.Drawing.Size(260, 420)
        Me.DockPanelHost.Text = "Details"
        '
        'DockContainer
        '
        Me.DockContainer.Controls.Add(Me.HelpBrowser)
        Me.DockContainer.Controls.Add(Me.BannerPanel)
        Me.DockContainer.Controls.Add(Me.StatusLabel9)
        Me.DockContainer.Controls.Add(Me.HelpLink)
        Me.DockContainer.Controls.Add(Me.StatusLabel2)
        Me.DockContainer.Controls.Add(Me.StatusLabel1)
        Me.DockContainer.Controls.Add(Me.imgIcon)
        Me.DockContainer.Name = "DockContainer"
        '
        'imgIcon
        '
        Me.imgIcon.Location = New System.Drawing.Point(8, 8)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(32, 32)
        Me.imgIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgIcon.TabStop = False
        '
        'StatusLabel1: the entry's name
        '
        Me.StatusLabel1.Location = New System.Drawing.Point(48, 8)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(200, 16)
        '
        'StatusLabel2: its publisher
        '
        Me.StatusLabel2.Location = New System.Drawing.Point(48, 26)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(200, 16)
        '
        'HelpLink: whether it starts with Windows
        '
        Me.HelpLink.Location = New System.Drawing.Point(8, 48)
        Me.HelpLink.Name = "HelpLink"
        Me.HelpLink.Size = New System.Drawing.Size(240, 32)
        '
        'StatusLabel9: the users the bad-app list names
        '
        Me.StatusLabel9.Location = New System.Drawing.Point(8, 84)
        Me.StatusLabel9.Name = "StatusLabel9"
        Me.StatusLabel9.Size = New System.Drawing.Size(240, 16)
        '
        'BannerPanel: where the entry lives
        '
        Me.BannerPanel.Controls.Add(Me.DetailLabel)
        Me.BannerPanel.Controls.Add(Me.StatusLabel)
        Me.BannerPanel.Controls.Add(Me.StatusPicture)
        Me.BannerPanel.Controls.Add(Me.ox)
        Me.BannerPanel.Location = New System.Drawing.Point(8, 108)
        Me.BannerPanel.Name = "BannerPanel"
        Me.BannerPanel.Size = New System.Drawing.Size(240, 72)
        '
        'ox
        '
        Me.ox.Location = New System.Drawing.Point(208, 4)
        Me.ox.Name = "ox"
        Me.ox.Size = New System.Drawing.Size(28, 28)
        Me.ox.TabStop = False
        '
        'StatusPicture
        '
        Me.StatusPicture.Location = New System.Drawing.Point(4, 4)
        Me.StatusPicture.Name = "StatusPicture"
        Me.StatusPicture.Size = New System.Drawing.Size(32, 32)
        Me.StatusPicture.TabStop = False
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(40, 4)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(164, 32)
        '
        'DetailLabel
        '
        Me.DetailLabel.Location = New System.Drawing.Point(40, 40)
        Me.DetailLabel.Name = "DetailLabel"
        Me.DetailLabel.Size = New System.Drawing.Size(196, 28)
        '
        'HelpBrowser: loads the bad-app list, never shown
        '
        Me.HelpBrowser.Location = New System.Drawing.Point(8, 188)
        Me.HelpBrowser.Name = "HelpBrowser"
        Me.HelpBrowser.Size = New System.Drawing.Size(20, 20)
        Me.HelpBrowser.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 480)
        Me.Controls.Add(Me.ItemList)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Messages.AppTtl
        CType(Me.DockingManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarsManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BannerPanel.ResumeLayout(False)
        Me.DockContainer.ResumeLayout(False)
        Me.DockPanelHost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
