<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim folderColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim folderColumnShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim folderHeaderShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim folderNameColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim folderSizeColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim folderDateColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim folderFormatStyle As New LidorSystems.IntegralUI.Style.ControlFormatStyle
        Dim folderFormatShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim folderGroupStyle As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim folderGroupShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim resultsColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim resultsColumnShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim resultsHeaderShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim resultsNameColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim resultsSizeColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim resultsFormatStyle As New LidorSystems.IntegralUI.Style.ControlFormatStyle
        Dim resultsFormatShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim resultsGroupStyle As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim resultsGroupShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim summaryColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim summaryColumnShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim summaryHeaderShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim summaryNameColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim summaryNameColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim summaryPathColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim summaryPathColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim summaryLocationColumn As New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim summaryLocationColumnStyle As New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim summaryFormatStyle As New LidorSystems.IntegralUI.Style.ControlFormatStyle
        Dim summaryFormatShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim summaryGroupStyle As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim summaryGroupShape As New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim pendingGroup As New LidorSystems.IntegralUI.Lists.ListViewGroup
        Dim pendingGroupStyle As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim pendingGroupHover As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupColorStyle
        Dim pendingGroupNormal As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupColorStyle
        Dim removedGroup As New LidorSystems.IntegralUI.Lists.ListViewGroup
        Dim removedGroupStyle As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim removedGroupHover As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupColorStyle
        Dim removedGroupNormal As New LidorSystems.IntegralUI.Lists.Style.ListViewGroupColorStyle
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl
        Me.OptionsButton = New DevExpress.XtraEditors.SimpleButton
        Me.CaptionLabel = New DevExpress.XtraEditors.LabelControl
        Me.RememberSettingsCheck = New DevExpress.XtraEditors.CheckEdit
        Me.ScanModeCombo = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.HeaderLabel = New DevExpress.XtraEditors.LabelControl
        Me.ListPanel = New DevExpress.XtraEditors.PanelControl
        Me.FolderListView = New LidorSystems.IntegralUI.Lists.ListView
        Me.SelectNoneCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SelectAllCheck = New DevExpress.XtraEditors.CheckEdit
        Me.HelpButton = New DevExpress.XtraEditors.SimpleButton
        Me.BackButton = New DevExpress.XtraEditors.SimpleButton
        Me.ScanButton = New DevExpress.XtraEditors.SimpleButton
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton
        Me.FooterLabel = New DevExpress.XtraEditors.LabelControl
        Me.SidePanel = New DevExpress.XtraEditors.PanelControl
        Me.AnalysisWorker = New System.ComponentModel.BackgroundWorker
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SkinLookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ProgressPanel = New DevExpress.XtraEditors.PanelControl
        Me.ResultsOptionsButton = New DevExpress.XtraEditors.SimpleButton
        Me.SubtitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.ProgressTitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.ProgressGroup = New DevExpress.XtraEditors.GroupControl
        Me.CurrentItemLabel = New DevExpress.XtraEditors.LabelControl
        Me.AnimationBox = New System.Windows.Forms.PictureBox
        Me.ProgressBar = New DevExpress.XtraEditors.ProgressBarControl
        Me.MarqueeBar = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.ResultsPanel = New DevExpress.XtraEditors.PanelControl
        Me.ResultsListView = New LidorSystems.IntegralUI.Lists.ListView
        Me.ResultsHelpButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.ReturnButton = New DevExpress.XtraEditors.SimpleButton
        Me.StopButton = New DevExpress.XtraEditors.SimpleButton
        Me.ProgressFooterLabel = New DevExpress.XtraEditors.LabelControl
        Me.ResultsSidePanel = New DevExpress.XtraEditors.PanelControl
        Me.SummaryPanel = New DevExpress.XtraEditors.PanelControl
        Me.SummaryOptionsButton = New DevExpress.XtraEditors.SimpleButton
        Me.FileProgressBar = New DevExpress.XtraEditors.ProgressBarControl
        Me.WarningLink = New System.Windows.Forms.LinkLabel
        Me.DetailsLink = New System.Windows.Forms.LinkLabel
        Me.SummaryListView = New LidorSystems.IntegralUI.Lists.ListView
        Me.SummaryHeaderLabel = New DevExpress.XtraEditors.LabelControl
        Me.SummaryDescriptionLabel = New DevExpress.XtraEditors.LabelControl
        Me.SummaryTitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.SummaryHelpButton = New DevExpress.XtraEditors.SimpleButton
        Me.CleanupButton = New DevExpress.XtraEditors.SimpleButton
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton
        Me.SummaryCloseButton = New DevExpress.XtraEditors.SimpleButton
        Me.SummaryFooterLabel = New DevExpress.XtraEditors.LabelControl
        Me.BarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainBar = New DevExpress.XtraBars.Bar
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem
        Me.RememberChoiceItem = New DevExpress.XtraBars.BarCheckItem
        Me.TopDock = New DevExpress.XtraBars.BarDockControl
        Me.BottomDock = New DevExpress.XtraBars.BarDockControl
        Me.LeftDock = New DevExpress.XtraBars.BarDockControl
        Me.RightDock = New DevExpress.XtraBars.BarDockControl
        Me.ImageTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.RememberSettingsCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanModeCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListPanel.SuspendLayout()
        CType(Me.FolderListView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectNoneCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectAllCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SidePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgressPanel.SuspendLayout()
        CType(Me.ProgressGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProgressGroup.SuspendLayout()
        CType(Me.AnimationBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResultsPanel.SuspendLayout()
        CType(Me.ResultsListView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultsSidePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SummaryPanel.SuspendLayout()
        CType(Me.FileProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummaryListView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.OptionsButton)
        Me.MainPanel.Controls.Add(Me.CaptionLabel)
        Me.MainPanel.Controls.Add(Me.RememberSettingsCheck)
        Me.MainPanel.Controls.Add(Me.ScanModeCombo)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.HeaderLabel)
        Me.MainPanel.Controls.Add(Me.ListPanel)
        Me.MainPanel.Controls.Add(Me.SelectNoneCheck)
        Me.MainPanel.Controls.Add(Me.SelectAllCheck)
        Me.MainPanel.Controls.Add(Me.HelpButton)
        Me.MainPanel.Controls.Add(Me.BackButton)
        Me.MainPanel.Controls.Add(Me.ScanButton)
        Me.MainPanel.Controls.Add(Me.CloseButton)
        Me.MainPanel.Controls.Add(Me.FooterLabel)
        Me.MainPanel.Controls.Add(Me.SidePanel)
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(552, 363)
        Me.MainPanel.TabIndex = 3
        '
        'OptionsButton
        '
        Me.OptionsButton.Image = AppResources.Register16x16Image
        Me.OptionsButton.Location = New System.Drawing.Point(8, 328)
        Me.OptionsButton.LookAndFeel.SkinName = "Office 2007 Black"
        Me.OptionsButton.Name = "OptionsButton"
        Me.OptionsButton.Size = New System.Drawing.Size(91, 24)
        Me.OptionsButton.TabIndex = 25
        Me.OptionsButton.Text = "Start Here"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CaptionLabel.Appearance.Options.UseForeColor = True
        Me.CaptionLabel.Location = New System.Drawing.Point(166, 93)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(78, 13)
        Me.CaptionLabel.TabIndex = 24
        Me.CaptionLabel.Text = "Select paths to scan:"
        '
        'RememberSettingsCheck
        '
        Me.RememberSettingsCheck.Location = New System.Drawing.Point(410, 280)
        Me.RememberSettingsCheck.Name = "RememberSettingsCheck"
        Me.RememberSettingsCheck.Properties.Caption = "Wipe Files (Slower)"
        Me.RememberSettingsCheck.Size = New System.Drawing.Size(132, 18)
        Me.RememberSettingsCheck.TabIndex = 23
        '
        'ScanModeCombo
        '
        Me.ScanModeCombo.EditValue = 0
        Me.ScanModeCombo.Location = New System.Drawing.Point(246, 90)
        Me.ScanModeCombo.Name = "ScanModeCombo"
        Me.ScanModeCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 23, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.ScanModeCombo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("User and Directories and Files", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Directories and/or Files", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("None", 2, 2)})
        Me.ScanModeCombo.Properties.SmallImages = Me.ImageCollection
        Me.ScanModeCombo.Size = New System.Drawing.Size(295, 20)
        Me.ScanModeCombo.TabIndex = 22
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'TitleLabel
        '
        Me.TitleLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TitleLabel.Appearance.Options.UseBackColor = True
        Me.TitleLabel.Appearance.Options.UseFont = True
        Me.TitleLabel.Appearance.Options.UseForeColor = True
        Me.TitleLabel.Appearance.Options.UseTextOptions = True
        Me.TitleLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TitleLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.TitleLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.TitleLabel.Location = New System.Drawing.Point(163, 34)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(379, 40)
        Me.TitleLabel.TabIndex = 20
        Me.TitleLabel.Text = "Files to wipe will be completely overwritten. Use this option only if you would p" & _
            "ermanently want the files erased without hope of recovery."
        '
        'HeaderLabel
        '
        Me.HeaderLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HeaderLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HeaderLabel.Appearance.Options.UseBackColor = True
        Me.HeaderLabel.Appearance.Options.UseFont = True
        Me.HeaderLabel.Appearance.Options.UseForeColor = True
        Me.HeaderLabel.Location = New System.Drawing.Point(160, 13)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(358, 14)
        Me.HeaderLabel.TabIndex = 19
        Me.HeaderLabel.Text = "Please Choose the Paths to Cleanup then Tick on Scan button"
        '
        'ListPanel
        '
        Me.ListPanel.Controls.Add(Me.FolderListView)
        Me.ListPanel.Location = New System.Drawing.Point(163, 116)
        Me.ListPanel.Name = "ListPanel"
        Me.ListPanel.Size = New System.Drawing.Size(378, 158)
        Me.ListPanel.TabIndex = 18
        '
        'FolderListView
        '
        Me.FolderListView.CheckBoxes = True
        folderColumnStyle.BorderCornerRadius = 1
        folderColumnShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderColumnShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderColumnShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderColumnShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderColumnStyle.BorderCornerShape = folderColumnShape
        folderHeaderShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderHeaderShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderHeaderShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderHeaderShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderColumnStyle.HeaderBorderCornerShape = folderHeaderShape
        Me.FolderListView.ColumnFormatStyle = folderColumnStyle
        folderNameColumn.FooterText = "<Footer Text>"
        folderNameColumn.HeaderText = "File Name"
        folderNameColumn.Width = 186
        folderSizeColumn.FooterText = "<Footer Text>"
        folderSizeColumn.HeaderText = "Size"
        folderSizeColumn.Width = 90
        folderDateColumn.FooterText = "<Footer Text>"
        folderDateColumn.HeaderText = "Date Created"
        folderDateColumn.Width = 85
        Me.FolderListView.Columns.AddRange(New Object() {folderNameColumn, folderSizeColumn, folderDateColumn})
        Me.FolderListView.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.FolderListView.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.FolderListView.ContentPanel.Name = ""
        Me.FolderListView.ContentPanel.Size = New System.Drawing.Size(370, 150)
        Me.FolderListView.ContentPanel.TabIndex = 3
        Me.FolderListView.ContentPanel.TabStop = False
        Me.FolderListView.Cursor = System.Windows.Forms.Cursors.Default
        Me.FolderListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FolderListView.Footer = False
        folderFormatShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderFormatShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderFormatShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderFormatShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderFormatStyle.BorderCornerShape = folderFormatShape
        Me.FolderListView.FormatStyle = folderFormatStyle
        folderGroupStyle.BorderCornerRadius = 1
        folderGroupShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderGroupShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderGroupShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderGroupShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        folderGroupStyle.BorderCornerShape = folderGroupShape
        Me.FolderListView.GroupFormatStyle = folderGroupStyle
        Me.FolderListView.Location = New System.Drawing.Point(2, 2)
        Me.FolderListView.Name = "FolderListView"
        Me.FolderListView.ShowHorizontalScroll = False
        Me.FolderListView.Size = New System.Drawing.Size(374, 154)
        Me.FolderListView.TabIndex = 1
        Me.FolderListView.Text = "ListView1"
        '
        'SelectNoneCheck
        '
        Me.SelectNoneCheck.Location = New System.Drawing.Point(282, 280)
        Me.SelectNoneCheck.Name = "SelectNoneCheck"
        Me.SelectNoneCheck.Properties.Caption = "Wipe Free Space"
        Me.SelectNoneCheck.Properties.LookAndFeel.SkinName = "Office 2007 Black"
        Me.SelectNoneCheck.Size = New System.Drawing.Size(83, 18)
        Me.SelectNoneCheck.TabIndex = 14
        '
        'SelectAllCheck
        '
        Me.SelectAllCheck.EditValue = True
        Me.SelectAllCheck.Location = New System.Drawing.Point(166, 280)
        Me.SelectAllCheck.Name = "SelectAllCheck"
        Me.SelectAllCheck.Properties.Caption = "Use Default Settings"
        Me.SelectAllCheck.Properties.LookAndFeel.SkinName = "Office 2007 Black"
        Me.SelectAllCheck.Size = New System.Drawing.Size(110, 18)
        Me.SelectAllCheck.TabIndex = 13
        '
        'HelpButton
        '
        Me.HelpButton.Location = New System.Drawing.Point(499, 328)
        Me.HelpButton.LookAndFeel.SkinName = "DevExpress Style"
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(37, 24)
        Me.HelpButton.TabIndex = 3
        Me.HelpButton.Text = "All"
        '
        'BackButton
        '
        Me.BackButton.Enabled = False
        Me.BackButton.Location = New System.Drawing.Point(117, 328)
        Me.BackButton.LookAndFeel.SkinName = "DevExpress Style"
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(91, 24)
        Me.BackButton.TabIndex = 4
        Me.BackButton.Text = "None (Back)"
        '
        'ScanButton
        '
        Me.ScanButton.Location = New System.Drawing.Point(214, 328)
        Me.ScanButton.LookAndFeel.SkinName = "Darkroom"
        Me.ScanButton.Name = "ScanButton"
        Me.ScanButton.Size = New System.Drawing.Size(91, 24)
        Me.ScanButton.TabIndex = 1
        Me.ScanButton.Text = "Scan"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(383, 328)
        Me.CloseButton.LookAndFeel.SkinName = "Darkroom"
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(91, 24)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "Analyze"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.FooterLabel.LineColor = System.Drawing.Color.White
        Me.FooterLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.FooterLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.FooterLabel.LineVisible = True
        Me.FooterLabel.Location = New System.Drawing.Point(14, 318)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(522, 24)
        Me.FooterLabel.TabIndex = 2
        Me.FooterLabel.Text = " "
        '
        'SidePanel
        '
        Me.SidePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SidePanel.ContentImage = CType(resources.GetObject("SidePanel.ContentImage"), System.Drawing.Image)
        Me.SidePanel.Location = New System.Drawing.Point(8, 16)
        Me.SidePanel.LookAndFeel.SkinName = "Visual Studio 2005"
        Me.SidePanel.Name = "SidePanel"
        Me.SidePanel.Size = New System.Drawing.Size(143, 283)
        Me.SidePanel.TabIndex = 1
        '
        'AnalysisWorker
        '
        Me.AnalysisWorker.WorkerReportsProgress = True
        Me.AnalysisWorker.WorkerSupportsCancellation = True
        '
        'SkinLookAndFeel
        '
        Me.SkinLookAndFeel.LookAndFeel.SkinName = "VS2005"
        '
        'ProgressPanel
        '
        Me.ProgressPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressPanel.Controls.Add(Me.ResultsOptionsButton)
        Me.ProgressPanel.Controls.Add(Me.SubtitleLabel)
        Me.ProgressPanel.Controls.Add(Me.ProgressTitleLabel)
        Me.ProgressPanel.Controls.Add(Me.ProgressGroup)
        Me.ProgressPanel.Controls.Add(Me.ResultsPanel)
        Me.ProgressPanel.Controls.Add(Me.ResultsHelpButton)
        Me.ProgressPanel.Controls.Add(Me.CancelButton)
        Me.ProgressPanel.Controls.Add(Me.ReturnButton)
        Me.ProgressPanel.Controls.Add(Me.StopButton)
        Me.ProgressPanel.Controls.Add(Me.ProgressFooterLabel)
        Me.ProgressPanel.Controls.Add(Me.ResultsSidePanel)
        Me.ProgressPanel.Location = New System.Drawing.Point(30000, 0)
        Me.ProgressPanel.LookAndFeel.SkinName = "DToon VS2005"
        Me.ProgressPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Size = New System.Drawing.Size(552, 363)
        Me.ProgressPanel.TabIndex = 4
        '
        'ResultsOptionsButton
        '
        Me.ResultsOptionsButton.Image = AppResources.Register16x16Image
        Me.ResultsOptionsButton.Location = New System.Drawing.Point(8, 328)
        Me.ResultsOptionsButton.LookAndFeel.SkinName = UiText.ResultsOptionsSkin
        Me.ResultsOptionsButton.Name = "ResultsOptionsButton"
        Me.ResultsOptionsButton.Size = New System.Drawing.Size(91, 24)
        Me.ResultsOptionsButton.TabIndex = 26
        Me.ResultsOptionsButton.Text = UiText.ResultsOptionsText
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtitleLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SubtitleLabel.Appearance.Options.UseFont = True
        Me.SubtitleLabel.Appearance.Options.UseForeColor = True
        Me.SubtitleLabel.Location = New System.Drawing.Point(170, 32)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(355, 13)
        Me.SubtitleLabel.TabIndex = 22
        Me.SubtitleLabel.Text = "Click START CLEAN to start to begin removing files"
        '
        'ProgressTitleLabel
        '
        Me.ProgressTitleLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressTitleLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressTitleLabel.Appearance.Options.UseFont = True
        Me.ProgressTitleLabel.Appearance.Options.UseForeColor = True
        Me.ProgressTitleLabel.Location = New System.Drawing.Point(160, 13)
        Me.ProgressTitleLabel.Name = "ProgressTitleLabel"
        Me.ProgressTitleLabel.Size = New System.Drawing.Size(225, 13)
        Me.ProgressTitleLabel.TabIndex = 21
        Me.ProgressTitleLabel.Text = "Paths to Clean"
        '
        'ProgressGroup
        '
        Me.ProgressGroup.Controls.Add(Me.CurrentItemLabel)
        Me.ProgressGroup.Controls.Add(Me.AnimationBox)
        Me.ProgressGroup.Controls.Add(Me.ProgressBar)
        Me.ProgressGroup.Controls.Add(Me.MarqueeBar)
        Me.ProgressGroup.Location = New System.Drawing.Point(163, 201)
        Me.ProgressGroup.LookAndFeel.SkinName = "Office 2007 Black"
        Me.ProgressGroup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressGroup.Name = "ProgressGroup"
        Me.ProgressGroup.Size = New System.Drawing.Size(375, 98)
        Me.ProgressGroup.TabIndex = 20
        Me.ProgressGroup.Text = "Where Files are are being Removed"
        '
        'CurrentItemLabel
        '
        Me.CurrentItemLabel.Location = New System.Drawing.Point(59, 38)
        Me.CurrentItemLabel.Name = "CurrentItemLabel"
        Me.CurrentItemLabel.Size = New System.Drawing.Size(0, 13)
        Me.CurrentItemLabel.TabIndex = 80
        '
        'AnimationBox
        '
        Me.AnimationBox.Image = AppResources.LoadingFrame0
        Me.AnimationBox.Location = New System.Drawing.Point(-21, 0)
        Me.AnimationBox.Name = "AnimationBox"
        Me.AnimationBox.Size = New System.Drawing.Size(74, 69)
        Me.AnimationBox.TabIndex = 79
        Me.AnimationBox.TabStop = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(2, 75)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Properties.ShowTitle = True
        Me.ProgressBar.Size = New System.Drawing.Size(371, 23)
        Me.ProgressBar.TabIndex = 23
        Me.ProgressBar.Visible = False
        '
        'MarqueeBar
        '
        Me.MarqueeBar.EditValue = 0
        Me.MarqueeBar.Location = New System.Drawing.Point(2, 75)
        Me.MarqueeBar.Name = "MarqueeBar"
        Me.MarqueeBar.Properties.LookAndFeel.SkinName = "Blue"
        Me.MarqueeBar.Properties.MarqueeAnimationSpeed = 22
        Me.MarqueeBar.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong
        Me.MarqueeBar.Properties.Stopped = True
        Me.MarqueeBar.Size = New System.Drawing.Size(371, 23)
        Me.MarqueeBar.TabIndex = 21
        Me.MarqueeBar.Visible = False
        '
        'ResultsPanel
        '
        Me.ResultsPanel.Controls.Add(Me.ResultsListView)
        Me.ResultsPanel.Location = New System.Drawing.Point(163, 56)
        Me.ResultsPanel.LookAndFeel.SkinName = "Liquid Sky"
        Me.ResultsPanel.Name = "ResultsPanel"
        Me.ResultsPanel.Size = New System.Drawing.Size(375, 139)
        Me.ResultsPanel.TabIndex = 18
        '
        'ResultsListView
        '
        resultsColumnStyle.BorderCornerRadius = 1
        resultsColumnShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsColumnShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsColumnShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsColumnShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsColumnStyle.BorderCornerShape = resultsColumnShape
        resultsHeaderShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsHeaderShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsHeaderShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsHeaderShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsColumnStyle.HeaderBorderCornerShape = resultsHeaderShape
        Me.ResultsListView.ColumnFormatStyle = resultsColumnStyle
        resultsNameColumn.FooterText = "<Footer Text>"
        resultsNameColumn.HeaderText = "File Name"
        resultsNameColumn.Width = 186
        resultsSizeColumn.FooterText = "<Footer Text>"
        resultsSizeColumn.HeaderText = "Size"
        resultsSizeColumn.Width = 158
        Me.ResultsListView.Columns.AddRange(New Object() {resultsNameColumn, resultsSizeColumn})
        Me.ResultsListView.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ResultsListView.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.ResultsListView.ContentPanel.Name = ""
        Me.ResultsListView.ContentPanel.Size = New System.Drawing.Size(367, 131)
        Me.ResultsListView.ContentPanel.TabIndex = 3
        Me.ResultsListView.ContentPanel.TabStop = False
        Me.ResultsListView.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultsListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsListView.Footer = False
        resultsFormatShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsFormatShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsFormatShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsFormatShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsFormatStyle.BorderCornerShape = resultsFormatShape
        Me.ResultsListView.FormatStyle = resultsFormatStyle
        resultsGroupStyle.BorderCornerRadius = 1
        resultsGroupShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsGroupShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsGroupShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsGroupShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        resultsGroupStyle.BorderCornerShape = resultsGroupShape
        Me.ResultsListView.GroupFormatStyle = resultsGroupStyle
        Me.ResultsListView.Location = New System.Drawing.Point(2, 2)
        Me.ResultsListView.Name = "ResultsListView"
        Me.ResultsListView.ShowHorizontalScroll = False
        Me.ResultsListView.Size = New System.Drawing.Size(371, 135)
        Me.ResultsListView.TabIndex = 2
        Me.ResultsListView.Text = "ListView1"
        '
        'ResultsHelpButton
        '
        Me.ResultsHelpButton.Location = New System.Drawing.Point(499, 328)
        Me.ResultsHelpButton.LookAndFeel.SkinName = "2007 Blue"
        Me.ResultsHelpButton.Name = "ResultsHelpButton"
        Me.ResultsHelpButton.Size = New System.Drawing.Size(37, 24)
        Me.ResultsHelpButton.TabIndex = 3
        Me.ResultsHelpButton.Text = "Start"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(114, 328)
        Me.CancelButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(91, 24)
        Me.CancelButton.TabIndex = 4
        Me.CancelButton.Text = "Start Scan"
        '
        'ReturnButton
        '
        Me.ReturnButton.Enabled = False
        Me.ReturnButton.Location = New System.Drawing.Point(211, 328)
        Me.ReturnButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.Size = New System.Drawing.Size(91, 24)
        Me.ReturnButton.TabIndex = 1
        Me.ReturnButton.Text = "Abort"
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(383, 328)
        Me.StopButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(91, 24)
        Me.StopButton.TabIndex = 2
        Me.StopButton.Text = "Finished"
        '
        'ProgressFooterLabel
        '
        Me.ProgressFooterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ProgressFooterLabel.LineColor = System.Drawing.Color.White
        Me.ProgressFooterLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.ProgressFooterLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.ProgressFooterLabel.LineVisible = True
        Me.ProgressFooterLabel.Location = New System.Drawing.Point(14, 318)
        Me.ProgressFooterLabel.LookAndFeel.SkinName = "Foggy"
        Me.ProgressFooterLabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressFooterLabel.Name = "ProgressFooterLabel"
        Me.ProgressFooterLabel.Size = New System.Drawing.Size(522, 24)
        Me.ProgressFooterLabel.TabIndex = 2
        Me.ProgressFooterLabel.Text = " "
        '
        'ResultsSidePanel
        '
        Me.ResultsSidePanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ResultsSidePanel.ContentImage = CType(resources.GetObject("ResultsSidePanel.ContentImage"), System.Drawing.Image)
        Me.ResultsSidePanel.Location = New System.Drawing.Point(8, 16)
        Me.ResultsSidePanel.LookAndFeel.SkinName = "Visual Studio 2005"
        Me.ResultsSidePanel.Name = "ResultsSidePanel"
        Me.ResultsSidePanel.Size = New System.Drawing.Size(143, 283)
        Me.ResultsSidePanel.TabIndex = 1
        '
        'SummaryPanel
        '
        Me.SummaryPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SummaryPanel.Controls.Add(Me.SummaryOptionsButton)
        Me.SummaryPanel.Controls.Add(Me.FileProgressBar)
        Me.SummaryPanel.Controls.Add(Me.WarningLink)
        Me.SummaryPanel.Controls.Add(Me.DetailsLink)
        Me.SummaryPanel.Controls.Add(Me.SummaryListView)
        Me.SummaryPanel.Controls.Add(Me.SummaryHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.SummaryDescriptionLabel)
        Me.SummaryPanel.Controls.Add(Me.SummaryTitleLabel)
        Me.SummaryPanel.Controls.Add(Me.SummaryHelpButton)
        Me.SummaryPanel.Controls.Add(Me.CleanupButton)
        Me.SummaryPanel.Controls.Add(Me.DeleteButton)
        Me.SummaryPanel.Controls.Add(Me.SummaryCloseButton)
        Me.SummaryPanel.Controls.Add(Me.SummaryFooterLabel)
        Me.SummaryPanel.Location = New System.Drawing.Point(30000, 0)
        Me.SummaryPanel.LookAndFeel.SkinName = "DToon VS2005"
        Me.SummaryPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SummaryPanel.Name = "SummaryPanel"
        Me.SummaryPanel.Size = New System.Drawing.Size(552, 363)
        Me.SummaryPanel.TabIndex = 5
        '
        'SummaryOptionsButton
        '
        Me.SummaryOptionsButton.Image = AppResources.Register16x16Image
        Me.SummaryOptionsButton.Location = New System.Drawing.Point(14, 331)
        Me.SummaryOptionsButton.LookAndFeel.SkinName = "Office 2007 Green"
        Me.SummaryOptionsButton.Name = "SummaryOptionsButton"
        Me.SummaryOptionsButton.Size = New System.Drawing.Size(91, 24)
        Me.SummaryOptionsButton.TabIndex = 34
        Me.SummaryOptionsButton.Text = "Browse"
        '
        'FileProgressBar
        '
        Me.FileProgressBar.Location = New System.Drawing.Point(211, 276)
        Me.FileProgressBar.Name = "FileProgressBar"
        Me.FileProgressBar.Properties.ShowTitle = True
        Me.FileProgressBar.Size = New System.Drawing.Size(329, 20)
        Me.FileProgressBar.TabIndex = 33
        '
        'WarningLink
        '
        Me.WarningLink.AutoSize = True
        Me.WarningLink.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.WarningLink.LinkColor = System.Drawing.Color.Green
        Me.WarningLink.Location = New System.Drawing.Point(220, 45)
        Me.WarningLink.Name = "WarningLink"
        Me.WarningLink.Size = New System.Drawing.Size(272, 13)
        Me.WarningLink.TabIndex = 32
        Me.WarningLink.TabStop = True
        Me.WarningLink.Text = "You can help stay the project by Visiting OUR WEBSITE"
        '
        'DetailsLink
        '
        Me.DetailsLink.AutoSize = True
        Me.DetailsLink.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.DetailsLink.LinkColor = System.Drawing.Color.Green
        Me.DetailsLink.Location = New System.Drawing.Point(15, 279)
        Me.DetailsLink.Name = "DetailsLink"
        Me.DetailsLink.Size = New System.Drawing.Size(134, 13)
        Me.DetailsLink.TabIndex = 31
        Me.DetailsLink.TabStop = True
        Me.DetailsLink.Text = "Browse to Temp Directory"
        '
        'SummaryListView
        '
        Me.SummaryListView.CheckBoxes = True
        summaryColumnStyle.BorderCornerRadius = 1
        summaryColumnShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryColumnShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryColumnShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryColumnShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryColumnStyle.BorderCornerShape = summaryColumnShape
        summaryHeaderShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryHeaderShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryHeaderShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryHeaderShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryColumnStyle.HeaderBorderCornerShape = summaryHeaderShape
        Me.SummaryListView.ColumnFormatStyle = summaryColumnStyle
        summaryNameColumn.FooterText = "<footer>"
        summaryNameColumnStyle.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryNameColumnStyle.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryNameColumn.FormatStyle = summaryNameColumnStyle
        summaryNameColumn.HeaderText = "File Name"
        summaryNameColumn.Width = 203
        summaryPathColumn.FooterText = "<footer>"
        summaryPathColumnStyle.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryPathColumnStyle.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryPathColumn.FormatStyle = summaryPathColumnStyle
        summaryPathColumn.HeaderText = "Path"
        summaryPathColumn.Width = 297
        summaryLocationColumn.ContentControlVisibility = LidorSystems.IntegralUI.Lists.ContentControlVisibility.Hidden
        summaryLocationColumn.ContentType = LidorSystems.IntegralUI.Lists.ColumnContentType.FileSystemLocation
        summaryLocationColumn.FooterText = "<footer>"
        summaryLocationColumnStyle.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryLocationColumnStyle.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        summaryLocationColumn.FormatStyle = summaryLocationColumnStyle
        summaryLocationColumn.HeaderText = "Path"
        summaryLocationColumn.Visible = False
        summaryLocationColumn.Width = 297
        Me.SummaryListView.Columns.AddRange(New Object() {summaryNameColumn, summaryPathColumn, summaryLocationColumn})
        Me.SummaryListView.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.SummaryListView.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.SummaryListView.ContentPanel.Name = ""
        Me.SummaryListView.ContentPanel.Size = New System.Drawing.Size(518, 195)
        Me.SummaryListView.ContentPanel.TabIndex = 3
        Me.SummaryListView.ContentPanel.TabStop = False
        Me.SummaryListView.Cursor = System.Windows.Forms.Cursors.Default
        Me.SummaryListView.Footer = False
        summaryFormatShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryFormatShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryFormatShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryFormatShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryFormatStyle.BorderCornerShape = summaryFormatShape
        Me.SummaryListView.FormatStyle = summaryFormatStyle
        summaryGroupStyle.BorderCornerRadius = 1
        summaryGroupShape.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryGroupShape.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryGroupShape.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryGroupShape.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        summaryGroupStyle.BorderCornerShape = summaryGroupShape
        Me.SummaryListView.GroupFormatStyle = summaryGroupStyle
        pendingGroup.FormatStyle = pendingGroupStyle
        pendingGroup.HeaderText = "Files pending removal after reboot"
        pendingGroup.HoverStyle = pendingGroupHover
        pendingGroup.Name = "Files pending removal after reboot"
        pendingGroup.NormalStyle = pendingGroupNormal
        pendingGroup.Tag = 0
        removedGroup.FormatStyle = removedGroupStyle
        removedGroup.HeaderText = "Removed Files"
        removedGroup.HoverStyle = removedGroupHover
        removedGroup.Name = "Removed Files"
        removedGroup.NormalStyle = removedGroupNormal
        removedGroup.Tag = 1
        Me.SummaryListView.Groups.AddRange(New Object() {pendingGroup, removedGroup})
        Me.SummaryListView.GroupSpacing = 9
        Me.SummaryListView.Location = New System.Drawing.Point(18, 71)
        Me.SummaryListView.Name = "SummaryListView"
        Me.SummaryListView.ShowGroups = True
        Me.SummaryListView.ShowHorizontalScroll = False
        Me.SummaryListView.Size = New System.Drawing.Size(522, 199)
        Me.SummaryListView.TabIndex = 2
        Me.SummaryListView.Text = "ListView1"
        '
        'SummaryHeaderLabel
        '
        Me.SummaryHeaderLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryHeaderLabel.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.SummaryHeaderLabel.Appearance.Options.UseFont = True
        Me.SummaryHeaderLabel.Appearance.Options.UseForeColor = True
        Me.SummaryHeaderLabel.Location = New System.Drawing.Point(107, 303)
        Me.SummaryHeaderLabel.Name = "SummaryHeaderLabel"
        Me.SummaryHeaderLabel.Size = New System.Drawing.Size(431, 13)
        Me.SummaryHeaderLabel.TabIndex = 28
        Me.SummaryHeaderLabel.Text = """Free Space"""
        '
        'SummaryDescriptionLabel
        '
        Me.SummaryDescriptionLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryDescriptionLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SummaryDescriptionLabel.Appearance.Options.UseFont = True
        Me.SummaryDescriptionLabel.Appearance.Options.UseForeColor = True
        Me.SummaryDescriptionLabel.Appearance.Options.UseTextOptions = True
        Me.SummaryDescriptionLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.SummaryDescriptionLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SummaryDescriptionLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SummaryDescriptionLabel.Location = New System.Drawing.Point(18, 32)
        Me.SummaryDescriptionLabel.Name = "SummaryDescriptionLabel"
        Me.SummaryDescriptionLabel.Size = New System.Drawing.Size(522, 33)
        Me.SummaryDescriptionLabel.TabIndex = 26
        Me.SummaryDescriptionLabel.Text = "Based on the settings you chose to scan, DiskCleanup objective was to free up spa" & _
            "ce by removing files that weren't needed. See a summary below..."
        '
        'SummaryTitleLabel
        '
        Me.SummaryTitleLabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryTitleLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SummaryTitleLabel.Appearance.Options.UseFont = True
        Me.SummaryTitleLabel.Appearance.Options.UseForeColor = True
        Me.SummaryTitleLabel.Location = New System.Drawing.Point(12, 12)
        Me.SummaryTitleLabel.Name = "SummaryTitleLabel"
        Me.SummaryTitleLabel.Size = New System.Drawing.Size(231, 14)
        Me.SummaryTitleLabel.TabIndex = 23
        Me.SummaryTitleLabel.Text = "Files we succesfully cleaned out from your hd"
        '
        'SummaryHelpButton
        '
        Me.SummaryHelpButton.Location = New System.Drawing.Point(499, 331)
        Me.SummaryHelpButton.LookAndFeel.SkinName = "2007 Blue"
        Me.SummaryHelpButton.Name = "SummaryHelpButton"
        Me.SummaryHelpButton.Size = New System.Drawing.Size(37, 24)
        Me.SummaryHelpButton.TabIndex = 3
        Me.SummaryHelpButton.Text = "Other"
        '
        'CleanupButton
        '
        Me.CleanupButton.Location = New System.Drawing.Point(123, 331)
        Me.CleanupButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.CleanupButton.Name = "CleanupButton"
        Me.CleanupButton.Size = New System.Drawing.Size(91, 24)
        Me.CleanupButton.TabIndex = 4
        Me.CleanupButton.Text = "Main Page"
        '
        'DeleteButton
        '
        Me.DeleteButton.Enabled = False
        Me.DeleteButton.Image = AppResources.Exists16x16Image
        Me.DeleteButton.Location = New System.Drawing.Point(220, 331)
        Me.DeleteButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(89, 24)
        Me.DeleteButton.TabIndex = 1
        Me.DeleteButton.Text = "Back"
        '
        'SummaryCloseButton
        '
        Me.SummaryCloseButton.Location = New System.Drawing.Point(383, 331)
        Me.SummaryCloseButton.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.SummaryCloseButton.Name = "SummaryCloseButton"
        Me.SummaryCloseButton.Size = New System.Drawing.Size(91, 24)
        Me.SummaryCloseButton.TabIndex = 2
        Me.SummaryCloseButton.Text = "Close"
        '
        'SummaryFooterLabel
        '
        Me.SummaryFooterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SummaryFooterLabel.LineColor = System.Drawing.Color.White
        Me.SummaryFooterLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.SummaryFooterLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.SummaryFooterLabel.LineVisible = True
        Me.SummaryFooterLabel.Location = New System.Drawing.Point(14, 318)
        Me.SummaryFooterLabel.LookAndFeel.SkinName = "Foggy"
        Me.SummaryFooterLabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SummaryFooterLabel.Name = "SummaryFooterLabel"
        Me.SummaryFooterLabel.Size = New System.Drawing.Size(522, 24)
        Me.SummaryFooterLabel.TabIndex = 2
        Me.SummaryFooterLabel.Text = " "
        '
        'BarManager
        '
        Me.BarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainBar})
        Me.BarManager.DockControls.Add(Me.TopDock)
        Me.BarManager.DockControls.Add(Me.BottomDock)
        Me.BarManager.DockControls.Add(Me.LeftDock)
        Me.BarManager.DockControls.Add(Me.RightDock)
        Me.BarManager.Form = Me
        Me.BarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StatusItem, Me.RememberChoiceItem})
        Me.BarManager.MaxItemId = 2
        Me.BarManager.StatusBar = Me.MainBar
        '
        'MainBar
        '
        Me.MainBar.BarName = "Tools"
        Me.MainBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.MainBar.DockCol = 0
        Me.MainBar.DockRow = 0
        Me.MainBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.MainBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.RememberChoiceItem)})
        Me.MainBar.OptionsBar.AllowQuickCustomization = False
        Me.MainBar.OptionsBar.DrawDragBorder = False
        Me.MainBar.OptionsBar.UseWholeRow = True
        Me.MainBar.Text = "Tools"
        '
        'StatusItem
        '
        Me.StatusItem.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.StatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusItem.Caption = "Caption 1"
        Me.StatusItem.Id = 0
        Me.StatusItem.Name = "StatusItem"
        Me.StatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        Me.StatusItem.Width = 32
        '
        'RememberChoiceItem
        '
        Me.RememberChoiceItem.Caption = "Show Taskbar Icon During Scan"
        Me.RememberChoiceItem.Id = 1
        Me.RememberChoiceItem.Name = "RememberChoiceItem"
        '
        'ImageTimer
        '
        Me.ImageTimer.Interval = 75
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 387)
        Me.Controls.Add(Me.SummaryPanel)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Controls.Add(Me.TopDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "DiskCleanup - Clean Up Temp, Recycle Bin and Logs"
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.RememberSettingsCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanModeCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListPanel.ResumeLayout(False)
        CType(Me.FolderListView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectNoneCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectAllCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SidePanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgressPanel.ResumeLayout(False)
        Me.ProgressPanel.PerformLayout()
        CType(Me.ProgressGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProgressGroup.ResumeLayout(False)
        Me.ProgressGroup.PerformLayout()
        CType(Me.AnimationBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResultsPanel.ResumeLayout(False)
        CType(Me.ResultsListView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultsSidePanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SummaryPanel.ResumeLayout(False)
        Me.SummaryPanel.PerformLayout()
        CType(Me.FileProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummaryListView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SelectNoneCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SelectAllCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents HelpButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BackButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ScanButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FooterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SidePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents AnalysisWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents SkinLookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents ProgressPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressTitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MarqueeBar As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents ResultsPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ResultsHelpButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReturnButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StopButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressFooterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ResultsSidePanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SummaryPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SummaryHeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SummaryDescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SummaryTitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SummaryHelpButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CleanupButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SummaryCloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SummaryFooterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents FolderListView As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents ResultsListView As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents ScanModeCombo As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents SummaryListView As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents RememberSettingsCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailsLink As System.Windows.Forms.LinkLabel
    Friend WithEvents WarningLink As System.Windows.Forms.LinkLabel
    Friend WithEvents BarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents MainBar As DevExpress.XtraBars.Bar
    Friend WithEvents StatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TopDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LeftDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RightDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents AnimationBox As System.Windows.Forms.PictureBox
    Friend WithEvents ImageTimer As System.Windows.Forms.Timer
    Friend WithEvents CurrentItemLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RememberChoiceItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents FileProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents OptionsButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResultsOptionsButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SummaryOptionsButton As DevExpress.XtraEditors.SimpleButton
End Class
