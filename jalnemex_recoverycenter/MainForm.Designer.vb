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
        Me.components = New System.ComponentModel.Container()
        Dim group2 As System.Windows.Forms.ListViewGroup
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        group2 = New System.Windows.Forms.ListViewGroup(Resources2.ᥡ, System.Windows.Forms.HorizontalAlignment.Left)
        Me.IconImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MainPanel = New DevExpress.XtraEditors.PanelControl()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.PagesButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ListPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PageListView = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.PathColumn = New System.Windows.Forms.ColumnHeader()
        Me.SizeColumn = New System.Windows.Forms.ColumnHeader()
        Me.MenuBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar = New DevExpress.XtraBars.Bar()
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.DockLeft = New DevExpress.XtraBars.BarDockControl()
        Me.DockRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockBottom = New DevExpress.XtraBars.BarDockControl()
        Me.DockTop = New DevExpress.XtraBars.BarDockControl()
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListPanel.SuspendLayout()
        CType(Me.MenuBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IconImageList
        '
        Me.IconImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.IconImageList.ImageSize = New System.Drawing.Size(16, 16)
        Me.IconImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'MainPanel
        '
        Me.MainPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainPanel.Controls.Add(Me.InfoLabel)
        Me.MainPanel.Controls.Add(Me.LogoPictureBox)
        Me.MainPanel.Controls.Add(Me.PagesButton)
        Me.MainPanel.Controls.Add(Me.CancelButton)
        Me.MainPanel.Controls.Add(Me.ListPanel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.LookAndFeel.SkinName = Resources2.ᥣ
        Me.MainPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MainPanel.Name = Resources2.ᥥ
        Me.MainPanel.Size = New System.Drawing.Size(547, 455)
        Me.MainPanel.TabIndex = 6
        '
        'InfoLabel
        '
        Me.InfoLabel.Appearance.Options.UseTextOptions = True
        Me.InfoLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.InfoLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InfoLabel.Location = New System.Drawing.Point(50, 7)
        Me.InfoLabel.Name = Resources2.ᥧ
        Me.InfoLabel.Size = New System.Drawing.Size(493, 45)
        Me.InfoLabel.TabIndex = 15
        Me.InfoLabel.Text = resources.GetString(Resources2.ᥩ)
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(My.Resources.Resources.res_32x32_backupdetails, System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(7, 8)
        Me.LogoPictureBox.Name = Resources2.ᥫ
        Me.LogoPictureBox.Size = New System.Drawing.Size(36, 35)
        Me.LogoPictureBox.TabIndex = 14
        Me.LogoPictureBox.TabStop = False
        '
        'PagesButton
        '
        Me.PagesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PagesButton.Image = CType(My.Resources.Resources.res_16x16_backup, System.Drawing.Image)
        Me.PagesButton.Location = New System.Drawing.Point(271, 426)
        Me.PagesButton.LookAndFeel.SkinName = Resources2.ᥭ
        Me.PagesButton.Name = Resources2.gc
        Me.PagesButton.Size = New System.Drawing.Size(151, 24)
        Me.PagesButton.TabIndex = 13
        Me.PagesButton.Text = Resources2.ᥱ
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(453, 426)
        Me.CancelButton.LookAndFeel.SkinName = Resources2.ᙵᙂ
        Me.CancelButton.Name = Resources2.ᙃᙂ
        Me.CancelButton.Size = New System.Drawing.Size(91, 24)
        Me.CancelButton.TabIndex = 11
        Me.CancelButton.Text = Resources2.ᙅᙂ
        '
        'ListPanel
        '
        Me.ListPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPanel.Controls.Add(Me.PageListView)
        Me.ListPanel.Location = New System.Drawing.Point(3, 56)
        Me.ListPanel.LookAndFeel.SkinName = Resources2.ᙇᙂ
        Me.ListPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListPanel.Name = Resources2.ᙉᙂ
        Me.ListPanel.Size = New System.Drawing.Size(541, 364)
        Me.ListPanel.TabIndex = 9
        '
        'PageListView
        '
        Me.PageListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PageListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.PathColumn, Me.SizeColumn})
        Me.PageListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageListView.FullRowSelect = True
        group2.Header = Resources2.ᙋᙂ
        group2.Name = Resources2.ᙍᙂ
        group2.Tag = "1"
        Me.PageListView.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {group2})
        Me.PageListView.HideSelection = False
        Me.PageListView.Location = New System.Drawing.Point(2, 2)
        Me.PageListView.Name = Resources2.ᙏᙂ
        Me.PageListView.Size = New System.Drawing.Size(537, 360)
        Me.PageListView.SmallImageList = Me.IconImageList
        Me.PageListView.TabIndex = 0
        Me.PageListView.UseCompatibleStateImageBehavior = False
        Me.PageListView.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = Resources2.ᙑᙂ
        Me.NameColumn.Width = 212
        '
        'PathColumn
        '
        Me.PathColumn.Text = Resources2.ᙓᙂ
        Me.PathColumn.Width = 218
        '
        'SizeColumn
        '
        Me.SizeColumn.Text = Resources2.ᙕᙂ
        Me.SizeColumn.Width = 97
        '
        'MenuBarManager
        '
        Me.MenuBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar})
        Me.MenuBarManager.DockControls.Add(Me.DockLeft)
        Me.MenuBarManager.DockControls.Add(Me.DockRight)
        Me.MenuBarManager.DockControls.Add(Me.DockBottom)
        Me.MenuBarManager.DockControls.Add(Me.DockTop)
        Me.MenuBarManager.Form = Me
        Me.MenuBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.StatusItem})
        Me.MenuBarManager.MaxItemId = 1
        Me.MenuBarManager.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = Resources2.ᙗᙂ
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.DrawSizeGrip = True
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = Resources2.ᙳᙂ
        '
        'StatusItem
        '
        Me.StatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StatusItem.Caption = Resources2.ᙛᙂ
        Me.StatusItem.Id = 0
        Me.StatusItem.Name = Resources2.ᙝᙂ
        Me.StatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 477)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.DockBottom)
        Me.Controls.Add(Me.DockTop)
        Me.Controls.Add(Me.DockRight)
        Me.Controls.Add(Me.DockLeft)
        Me.Name = Resources2.ᙟᙂ
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Resources2.ᙡᙂ
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListPanel.ResumeLayout(False)
        CType(Me.MenuBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IconImageList As System.Windows.Forms.ImageList
    Friend WithEvents MainPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PagesButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PageListView As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents PathColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SizeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents StatusBar As DevExpress.XtraBars.Bar
    Friend WithEvents StatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DockLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockTop As DevExpress.XtraBars.BarDockControl
End Class
