<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Windows Form Designer generated code"
    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.ProgressInfoLabel = New System.Windows.Forms.Label
        Me.NotesPanel = New DevExpress.XtraEditors.PanelControl
        Me.NotesBrowser = New System.Windows.Forms.WebBrowser
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.SeparatorLabel = New DevExpress.XtraEditors.LabelControl
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton
        Me.NeverAskButton = New DevExpress.XtraEditors.SimpleButton
        Me.WebsiteButton = New DevExpress.XtraEditors.SimpleButton
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.ManifestBrowser = New System.Windows.Forms.WebBrowser
        Me.DownloadButton = New DevExpress.XtraEditors.SimpleButton
        Me.FooterLabel = New DevExpress.XtraEditors.LabelControl
        Me.SkinLookAndFeel = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.MainBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar = New DevExpress.XtraBars.Bar
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem
        Me.AutoUpdateCheckItem = New DevExpress.XtraBars.BarCheckItem
        Me.TopDock = New DevExpress.XtraBars.BarDockControl
        Me.BottomDock = New DevExpress.XtraBars.BarDockControl
        Me.LeftDock = New DevExpress.XtraBars.BarDockControl
        Me.RightDock = New DevExpress.XtraBars.BarDockControl
        Me.ProgressRepository = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.MainPanel.SuspendLayout()
        CType(Me.NotesPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NotesPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressRepository, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.ProgressBar1)
        Me.MainPanel.Controls.Add(Me.ProgressInfoLabel)
        Me.MainPanel.Controls.Add(Me.NotesPanel)
        Me.MainPanel.Controls.Add(Me.MessageLabel)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Controls.Add(Me.HeaderLabel)
        Me.MainPanel.Controls.Add(Me.LogoPictureBox)
        Me.MainPanel.Controls.Add(Me.SeparatorLabel)
        Me.MainPanel.Controls.Add(Me.CloseButton)
        Me.MainPanel.Controls.Add(Me.NeverAskButton)
        Me.MainPanel.Controls.Add(Me.WebsiteButton)
        Me.MainPanel.Controls.Add(Me.NoteLabel)
        Me.MainPanel.Controls.Add(Me.VersionLabel)
        Me.MainPanel.Controls.Add(Me.ManifestBrowser)
        Me.MainPanel.Controls.Add(Me.DownloadButton)
        Me.MainPanel.Controls.Add(Me.FooterLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(541, 372)
        Me.MainPanel.TabIndex = 1
        '
        'ProgressInfoLabel
        '
        Me.ProgressInfoLabel.AutoSize = True
        Me.ProgressInfoLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressInfoLabel.ForeColor = System.Drawing.Color.DimGray
        Me.ProgressInfoLabel.Location = New System.Drawing.Point(363, 115)
        Me.ProgressInfoLabel.Name = "amountdownloaded"
        Me.ProgressInfoLabel.Size = New System.Drawing.Size(11, 14)
        Me.ProgressInfoLabel.TabIndex = 58
        Me.ProgressInfoLabel.Text = " "
        Me.ProgressInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotesPanel
        '
        Me.NotesPanel.Controls.Add(Me.NotesBrowser)
        Me.NotesPanel.Location = New System.Drawing.Point(15, 148)
        Me.NotesPanel.Name = "PanelControl1"
        Me.NotesPanel.Size = New System.Drawing.Size(514, 163)
        Me.NotesPanel.TabIndex = 56
        '
        'NotesBrowser
        '
        Me.NotesBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotesBrowser.Location = New System.Drawing.Point(2, 2)
        Me.NotesBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.NotesBrowser.Name = "webBrowserPB"
        Me.NotesBrowser.ScriptErrorsSuppressed = True
        Me.NotesBrowser.Size = New System.Drawing.Size(510, 159)
        Me.NotesBrowser.TabIndex = 55
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.Chocolate
        Me.MessageLabel.Location = New System.Drawing.Point(14, 126)
        Me.MessageLabel.Name = "Label4"
        Me.MessageLabel.Size = New System.Drawing.Size(81, 16)
        Me.MessageLabel.TabIndex = 55
        Me.MessageLabel.Text = "Release Notes"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Chocolate
        Me.TitleLabel.Location = New System.Drawing.Point(107, 38)
        Me.TitleLabel.Name = "Label5"
        Me.TitleLabel.Size = New System.Drawing.Size(95, 16)
        Me.TitleLabel.TabIndex = 53
        Me.TitleLabel.Text = "Version Number:"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.HeaderLabel.Location = New System.Drawing.Point(10, 9)
        Me.HeaderLabel.Name = "Label12"
        Me.HeaderLabel.Size = New System.Drawing.Size(159, 29)
        Me.HeaderLabel.TabIndex = 52
        Me.HeaderLabel.Text = "Check Updates"
        Me.HeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = AppResources.logobig
        Me.LogoPictureBox.Location = New System.Drawing.Point(451, 3)
        Me.LogoPictureBox.Name = "PictureBox4"
        Me.LogoPictureBox.Size = New System.Drawing.Size(78, 64)
        Me.LogoPictureBox.TabIndex = 51
        Me.LogoPictureBox.TabStop = False
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.SeparatorLabel.LineColor = System.Drawing.Color.White
        Me.SeparatorLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.SeparatorLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.SeparatorLabel.LineVisible = True
        Me.SeparatorLabel.Location = New System.Drawing.Point(0, 67)
        Me.SeparatorLabel.LookAndFeel.SkinName = "The Asphalt World"
        Me.SeparatorLabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SeparatorLabel.Name = "hl2"
        Me.SeparatorLabel.Size = New System.Drawing.Size(565, 10)
        Me.SeparatorLabel.TabIndex = 50
        Me.SeparatorLabel.Text = " "
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(418, 331)
        Me.CloseButton.Name = "close"
        Me.CloseButton.Size = New System.Drawing.Size(111, 31)
        Me.CloseButton.TabIndex = 49
        Me.CloseButton.Text = "Close"
        '
        'NeverAskButton
        '
        Me.NeverAskButton.Enabled = False
        Me.NeverAskButton.Location = New System.Drawing.Point(263, 331)
        Me.NeverAskButton.Name = "ignore"
        Me.NeverAskButton.Size = New System.Drawing.Size(111, 31)
        Me.NeverAskButton.TabIndex = 48
        Me.NeverAskButton.Text = "Ignore Version"
        '
        'WebsiteButton
        '
        Me.WebsiteButton.Location = New System.Drawing.Point(49, 330)
        Me.WebsiteButton.Name = "install"
        Me.WebsiteButton.Size = New System.Drawing.Size(140, 31)
        Me.WebsiteButton.TabIndex = 46
        Me.WebsiteButton.Text = "Download Update"
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.NoteLabel.Location = New System.Drawing.Point(58, 330)
        Me.NoteLabel.Name = "rvnum"
        Me.NoteLabel.Size = New System.Drawing.Size(0, 13)
        Me.NoteLabel.TabIndex = 43
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.DimGray
        Me.VersionLabel.Location = New System.Drawing.Point(169, 21)
        Me.VersionLabel.Name = "Label1"
        Me.VersionLabel.Size = New System.Drawing.Size(42, 14)
        Me.VersionLabel.TabIndex = 41
        Me.VersionLabel.Text = "Current"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ManifestBrowser
        '
        Me.ManifestBrowser.Location = New System.Drawing.Point(418, 9)
        Me.ManifestBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ManifestBrowser.Name = "webBrowser1"
        Me.ManifestBrowser.Size = New System.Drawing.Size(20, 21)
        Me.ManifestBrowser.TabIndex = 39
        Me.ManifestBrowser.Visible = False
        '
        'DownloadButton
        '
        Me.DownloadButton.Enabled = False
        Me.DownloadButton.Location = New System.Drawing.Point(15, 81)
        Me.DownloadButton.Name = "btnCheckNow"
        Me.DownloadButton.Size = New System.Drawing.Size(140, 31)
        Me.DownloadButton.TabIndex = 36
        Me.DownloadButton.Text = "Check Now"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.FooterLabel.LineColor = System.Drawing.Color.White
        Me.FooterLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.FooterLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.FooterLabel.LineVisible = True
        Me.FooterLabel.Location = New System.Drawing.Point(49, 315)
        Me.FooterLabel.LookAndFeel.SkinName = "The Asphalt World"
        Me.FooterLabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.FooterLabel.Name = "hl1"
        Me.FooterLabel.Size = New System.Drawing.Size(480, 10)
        Me.FooterLabel.TabIndex = 31
        Me.FooterLabel.Text = " "
        '
        'SkinLookAndFeel
        '
        Me.SkinLookAndFeel.LookAndFeel.SkinName = "Money Twins"
        '
        'MainBarManager
        '
        Me.MainBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar})
        Me.MainBarManager.DockControls.Add(Me.TopDock)
        Me.MainBarManager.DockControls.Add(Me.BottomDock)
        Me.MainBarManager.DockControls.Add(Me.LeftDock)
        Me.MainBarManager.DockControls.Add(Me.RightDock)
        Me.MainBarManager.Form = Me
        Me.MainBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.AutoUpdateCheckItem, Me.StatusItem})
        Me.MainBarManager.MaxItemId = 4
        Me.MainBarManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ProgressRepository})
        Me.MainBarManager.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = "Custom 3"
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.AutoUpdateCheckItem)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = "Custom 3"
        '
        'StatusItem
        '
        Me.StatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusItem.Caption = "Info bar"
        Me.StatusItem.Id = 3
        Me.StatusItem.Name = "infobar"
        Me.StatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'AutoUpdateCheckItem
        '
        Me.AutoUpdateCheckItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.AutoUpdateCheckItem.Caption = "Automatically check for updates"
        Me.AutoUpdateCheckItem.Checked = True
        Me.AutoUpdateCheckItem.Id = 2
        Me.AutoUpdateCheckItem.Name = "rememberCheckbox"
        '
        'ProgressRepository
        '
        Me.ProgressRepository.Name = "RepositoryItemProgressBar1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(161, 85)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(366, 23)
        Me.ProgressBar1.TabIndex = 59
        Me.ProgressBar1.Visible = False
        '
        'UpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(541, 396)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Controls.Add(Me.TopDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "formUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Updates DDX"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.NotesPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NotesPanel.ResumeLayout(False)
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressRepository, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NeverAskButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents WebsiteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents ManifestBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents DownloadButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FooterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SeparatorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents SkinLookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents NotesPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NotesBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents ProgressInfoLabel As System.Windows.Forms.Label
    Friend WithEvents MainBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents StatusBar As DevExpress.XtraBars.Bar
    Friend WithEvents ProgressRepository As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents TopDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LeftDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RightDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents AutoUpdateCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents StatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

#End Region
End Class
