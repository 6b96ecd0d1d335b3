<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatisticsForm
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
        Dim ListColumnFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle()
        Dim BorderCornerShape1 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim BorderCornerShape2 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim ListViewColumn1 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListViewColumn2 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListViewColumn3 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListViewColumn4 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ControlFormatStyle1 As LidorSystems.IntegralUI.Style.ControlFormatStyle = New LidorSystems.IntegralUI.Style.ControlFormatStyle()
        Dim BorderCornerShape3 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim ListViewGroupFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle()
        Dim BorderCornerShape4 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Me.StatusBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar = New DevExpress.XtraBars.Bar()
        Me.LeftStatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.RightStatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.DockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.DockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.DockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.DockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ContentPanel = New DevExpress.XtraEditors.PanelControl()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.SeparatorLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.IconBox = New System.Windows.Forms.PictureBox()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ListPanel = New DevExpress.XtraEditors.PanelControl()
        Me.FileList = New LidorSystems.IntegralUI.Lists.ListView()
        CType(Me.StatusBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListPanel.SuspendLayout()
        CType(Me.FileList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBarManager
        '
        Me.StatusBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar})
        Me.StatusBarManager.DockControls.Add(Me.DockControlTop)
        Me.StatusBarManager.DockControls.Add(Me.DockControlBottom)
        Me.StatusBarManager.DockControls.Add(Me.DockControlLeft)
        Me.StatusBarManager.DockControls.Add(Me.DockControlRight)
        Me.StatusBarManager.Form = Me
        Me.StatusBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.LeftStatusItem, Me.RightStatusItem})
        Me.StatusBarManager.MaxItemId = 6
        Me.StatusBarManager.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = UiText.StatusBarName
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.LeftStatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.RightStatusItem)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.DrawSizeGrip = True
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = UiText.StatusBarText
        '
        'LeftStatusItem
        '
        Me.LeftStatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LeftStatusItem.Caption = UiText.LeftStatusCaption
        Me.LeftStatusItem.Id = 4
        Me.LeftStatusItem.Name = UiText.LeftStatusItemName
        Me.LeftStatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'RightStatusItem
        '
        Me.RightStatusItem.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RightStatusItem.Caption = UiText.RightStatusCaption
        Me.RightStatusItem.Id = 5
        Me.RightStatusItem.Name = UiText.RightStatusItemName
        Me.RightStatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.FooterLabel)
        Me.ContentPanel.Controls.Add(Me.HeaderPanel)
        Me.ContentPanel.Controls.Add(Me.CloseButton)
        Me.ContentPanel.Controls.Add(Me.ListPanel)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.LookAndFeel.SkinName = UiText.ContentPanelSkinName
        Me.ContentPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ContentPanel.Name = UiText.ContentPanelName
        Me.ContentPanel.Size = New System.Drawing.Size(712, 514)
        Me.ContentPanel.TabIndex = 5
        '
        'FooterLabel
        '
        Me.FooterLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Font = New System.Drawing.Font(UiText.FooterFontName, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Gray
        Me.FooterLabel.Location = New System.Drawing.Point(5, 483)
        Me.FooterLabel.Name = UiText.FooterLabelName
        Me.FooterLabel.Size = New System.Drawing.Size(582, 13)
        Me.FooterLabel.TabIndex = 15
        Me.FooterLabel.Text = UiText.FooterLabelText
        Me.FooterLabel.Visible = False
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.Controls.Add(Me.SeparatorLabel)
        Me.HeaderPanel.Controls.Add(Me.DescriptionLabel)
        Me.HeaderPanel.Controls.Add(Me.TitleLabel)
        Me.HeaderPanel.Controls.Add(Me.IconBox)
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Location = New System.Drawing.Point(2, 2)
        Me.HeaderPanel.Name = UiText.HeaderPanelName
        Me.HeaderPanel.Size = New System.Drawing.Size(708, 68)
        Me.HeaderPanel.TabIndex = 12
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorLabel.Appearance.BackColor = System.Drawing.Color.White
        Me.SeparatorLabel.Appearance.Options.UseBackColor = True
        Me.SeparatorLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.SeparatorLabel.LineColor = System.Drawing.Color.White
        Me.SeparatorLabel.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.SeparatorLabel.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.SeparatorLabel.LineVisible = True
        Me.SeparatorLabel.Location = New System.Drawing.Point(-9, 64)
        Me.SeparatorLabel.Name = UiText.SeparatorLabelName
        Me.SeparatorLabel.Size = New System.Drawing.Size(719, 3)
        Me.SeparatorLabel.TabIndex = 16
        Me.SeparatorLabel.Text = " "
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DescriptionLabel.Location = New System.Drawing.Point(62, 27)
        Me.DescriptionLabel.Name = UiText.DescriptionLabelName
        Me.DescriptionLabel.Size = New System.Drawing.Size(643, 36)
        Me.DescriptionLabel.TabIndex = 15
        Me.DescriptionLabel.Text = UiText.DescriptionLabelText
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font(UiText.TitleFontName, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(62, 7)
        Me.TitleLabel.Name = UiText.TitleLabelName
        Me.TitleLabel.Size = New System.Drawing.Size(145, 16)
        Me.TitleLabel.TabIndex = 14
        Me.TitleLabel.Text = UiText.TitleLabelText
        '
        'IconBox
        '
        Me.IconBox.Image = AppResources.TrashcanFullImage
        Me.IconBox.Location = New System.Drawing.Point(5, 6)
        Me.IconBox.Name = UiText.IconBoxName
        Me.IconBox.Size = New System.Drawing.Size(51, 53)
        Me.IconBox.TabIndex = 13
        Me.IconBox.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(616, 483)
        Me.CloseButton.LookAndFeel.SkinName = UiText.CloseButtonSkinName
        Me.CloseButton.Name = UiText.CloseButtonName
        Me.CloseButton.Size = New System.Drawing.Size(91, 24)
        Me.CloseButton.TabIndex = 11
        Me.CloseButton.Text = UiText.CloseButtonText
        '
        'ListPanel
        '
        Me.ListPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPanel.Controls.Add(Me.FileList)
        Me.ListPanel.Location = New System.Drawing.Point(5, 76)
        Me.ListPanel.LookAndFeel.SkinName = UiText.ListPanelSkinName
        Me.ListPanel.Name = UiText.ListPanelName
        Me.ListPanel.Size = New System.Drawing.Size(702, 401)
        Me.ListPanel.TabIndex = 9
        '
        'FileList
        '
        Me.FileList.CheckBoxes = True
        ListColumnFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape1.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape1.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape1.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape1.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        ListColumnFormatStyle1.BorderCornerShape = BorderCornerShape1
        BorderCornerShape2.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape2.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape2.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape2.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        ListColumnFormatStyle1.HeaderBorderCornerShape = BorderCornerShape2
        Me.FileList.ColumnFormatStyle = ListColumnFormatStyle1
        ListViewColumn1.FooterText = UiText.NameColumnFooter
        ListViewColumn1.HeaderText = UiText.NameColumnHeader
        ListViewColumn1.Width = 234
        ListViewColumn2.FooterText = UiText.SizeColumnFooter
        ListViewColumn2.HeaderText = UiText.SizeColumnHeader
        ListViewColumn2.Width = 90
        ListViewColumn3.FooterText = UiText.DetailColumnFooter
        ListViewColumn3.HeaderText = UiText.DetailColumnHeader
        ListViewColumn3.Width = 134
        ListViewColumn4.FooterText = UiText.FolderColumnFooter
        ListViewColumn4.HeaderText = UiText.FolderColumnHeader
        ListViewColumn4.Width = 260
        Me.FileList.Columns.AddRange(New Object() {ListViewColumn1, ListViewColumn2, ListViewColumn3, ListViewColumn4})
        Me.FileList.ColumnSpacing = 2
        Me.FileList.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.FileList.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.FileList.ContentPanel.Name = ""
        Me.FileList.ContentPanel.Size = New System.Drawing.Size(694, 378)
        Me.FileList.ContentPanel.TabIndex = 3
        Me.FileList.ContentPanel.TabStop = False
        Me.FileList.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FileList.Footer = False
        BorderCornerShape3.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape3.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape3.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape3.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        ControlFormatStyle1.BorderCornerShape = BorderCornerShape3
        Me.FileList.FormatStyle = ControlFormatStyle1
        ListViewGroupFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape4.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape4.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape4.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        BorderCornerShape4.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Rounded
        ListViewGroupFormatStyle1.BorderCornerShape = BorderCornerShape4
        Me.FileList.GroupFormatStyle = ListViewGroupFormatStyle1
        Me.FileList.Location = New System.Drawing.Point(2, 2)
        Me.FileList.Name = UiText.FileListName
        Me.FileList.Size = New System.Drawing.Size(698, 397)
        Me.FileList.TabIndex = 2
        Me.FileList.Text = UiText.FileListText
        '
        'StatisticsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 536)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.DockControlLeft)
        Me.Controls.Add(Me.DockControlRight)
        Me.Controls.Add(Me.DockControlBottom)
        Me.Controls.Add(Me.DockControlTop)
        Me.Name = UiText.StatisticsFormName
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = UiText.StatisticsFormTitle
        CType(Me.StatusBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListPanel.ResumeLayout(False)
        CType(Me.FileList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents StatusBar As DevExpress.XtraBars.Bar
    Friend WithEvents LeftStatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RightStatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ContentPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FileList As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents IconBox As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As DevExpress.XtraEditors.LabelControl
End Class
