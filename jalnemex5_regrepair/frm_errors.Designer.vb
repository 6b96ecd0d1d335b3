<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_errors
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListColumnFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim BorderCornerShape1 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim BorderCornerShape2 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim ListViewColumn1 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim ListColumnFormatStyle2 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim ListViewColumn2 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn
        Dim ListColumnFormatStyle3 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle
        Dim ControlFormatStyle1 As LidorSystems.IntegralUI.Style.ControlFormatStyle = New LidorSystems.IntegralUI.Style.ControlFormatStyle
        Dim BorderCornerShape3 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim ListViewGroupFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle
        Dim BorderCornerShape4 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_errors))
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar4 = New DevExpress.XtraBars.Bar
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.RichListView1 = New LidorSystems.IntegralUI.Lists.ListView
        Me.CM_ErrorList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CM_ErrorList_Button01 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button02 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CM_ErrorList_Button03 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button03_Drop01 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button03_Drop02 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button03_Drop03 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button04 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button04_Drop02 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CM_ErrorList_Button04_Drop03 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button04_Drop05 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CM_ErrorList_Button04_Drop04 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.ExporttoFile = New System.Windows.Forms.SaveFileDialog
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CM_ErrorList.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.BarName = "Status bar"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.DrawSizeGrip = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Status bar"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar4})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1})
        Me.BarManager1.MaxItemId = 2
        Me.BarManager1.StatusBar = Me.Bar4
        '
        'Bar4
        '
        Me.Bar4.BarName = "Status bar"
        Me.Bar4.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 0
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.Bar4.OptionsBar.AllowQuickCustomization = False
        Me.Bar4.OptionsBar.DrawDragBorder = False
        Me.Bar4.OptionsBar.DrawSizeGrip = True
        Me.Bar4.OptionsBar.UseWholeRow = True
        Me.Bar4.Text = "Status bar"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem1.Caption = "Errors Discovered"
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Width = 32
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LinkLabel13)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(689, 75)
        Me.PanelControl1.TabIndex = 4
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel13.Location = New System.Drawing.Point(116, 40)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(298, 14)
        Me.LinkLabel13.TabIndex = 73
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Why do some errors return even after I repair them?"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(89, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(518, 16)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "The following errors were discovered on your computer and should be repaired."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.kfilereplace
        Me.PictureBox1.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 68)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl2.Controls.Add(Me.RichListView1)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 81)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(679, 379)
        Me.PanelControl2.TabIndex = 5
        '
        'RichListView1
        '
        ListColumnFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape1.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape1.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ListColumnFormatStyle1.BorderCornerShape = BorderCornerShape1
        BorderCornerShape2.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape2.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ListColumnFormatStyle1.HeaderBorderCornerShape = BorderCornerShape2
        Me.RichListView1.ColumnFormatStyle = ListColumnFormatStyle1
        ListViewColumn1.ContentType = CType(5, LidorSystems.IntegralUI.Lists.ColumnContentType)
        ListViewColumn1.FixedWidth = True
        ListViewColumn1.FooterText = "Footer 1"
        ListColumnFormatStyle2.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListColumnFormatStyle2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListViewColumn1.FormatStyle = ListColumnFormatStyle2
        ListViewColumn1.HeaderText = "Number"
        ListViewColumn2.ContentType = CType(3, LidorSystems.IntegralUI.Lists.ColumnContentType)
        ListViewColumn2.FooterText = "Footer 2"
        ListColumnFormatStyle3.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListColumnFormatStyle3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListViewColumn2.FormatStyle = ListColumnFormatStyle3
        ListViewColumn2.HeaderText = "Error Details"
        ListViewColumn2.Selected = True
        ListViewColumn2.Width = 765
        Me.RichListView1.Columns.AddRange(New Object() {ListViewColumn1, ListViewColumn2})
        '
        '
        '
        Me.RichListView1.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.RichListView1.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.RichListView1.ContentPanel.Name = ""
        Me.RichListView1.ContentPanel.Size = New System.Drawing.Size(671, 354)
        Me.RichListView1.ContentPanel.TabIndex = 3
        Me.RichListView1.ContentPanel.TabStop = False
        Me.RichListView1.ContextMenuStrip = Me.CM_ErrorList
        Me.RichListView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichListView1.Footer = False
        BorderCornerShape3.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape3.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ControlFormatStyle1.BorderCornerShape = BorderCornerShape3
        Me.RichListView1.FormatStyle = ControlFormatStyle1
        ListViewGroupFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape4.BottomLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.BottomRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.TopLeft = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        BorderCornerShape4.TopRight = CType(2, LidorSystems.IntegralUI.Style.CornerShape)
        ListViewGroupFormatStyle1.BorderCornerShape = BorderCornerShape4
        Me.RichListView1.GroupFormatStyle = ListViewGroupFormatStyle1
        Me.RichListView1.ImageList = Me.ImageList1
        Me.RichListView1.Location = New System.Drawing.Point(2, 2)
        Me.RichListView1.Name = "RichListView1"
        Me.RichListView1.ScrollBarUseTheme = True
        Me.RichListView1.Size = New System.Drawing.Size(675, 375)
        Me.RichListView1.TabIndex = 2
        Me.RichListView1.Text = "ListView1"
        '
        'CM_ErrorList
        '
        Me.CM_ErrorList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CM_ErrorList_Button01, Me.CM_ErrorList_Button02, Me.ToolStripSeparator2, Me.CM_ErrorList_Button03, Me.ToolStripSeparator3, Me.ToolStripMenuItem2, Me.CM_ErrorList_Button04})
        Me.CM_ErrorList.Name = "CM_ErrorList"
        Me.CM_ErrorList.Size = New System.Drawing.Size(218, 148)
        '
        'CM_ErrorList_Button01
        '
        Me.CM_ErrorList_Button01.CheckOnClick = True
        Me.CM_ErrorList_Button01.Name = "CM_ErrorList_Button01"
        Me.CM_ErrorList_Button01.Size = New System.Drawing.Size(217, 22)
        Me.CM_ErrorList_Button01.Text = "Marked for Repair"
        Me.CM_ErrorList_Button01.ToolTipText = resources.GetString("CM_ErrorList_Button01.ToolTipText")
        Me.CM_ErrorList_Button01.Visible = False
        '
        'CM_ErrorList_Button02
        '
        Me.CM_ErrorList_Button02.Name = "CM_ErrorList_Button02"
        Me.CM_ErrorList_Button02.Size = New System.Drawing.Size(217, 22)
        Me.CM_ErrorList_Button02.Text = "Ignore Error"
        Me.CM_ErrorList_Button02.ToolTipText = resources.GetString("CM_ErrorList_Button02.ToolTipText")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(214, 6)
        '
        'CM_ErrorList_Button03
        '
        Me.CM_ErrorList_Button03.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CM_ErrorList_Button03_Drop01, Me.CM_ErrorList_Button03_Drop02, Me.CM_ErrorList_Button03_Drop03})
        Me.CM_ErrorList_Button03.Name = "CM_ErrorList_Button03"
        Me.CM_ErrorList_Button03.Size = New System.Drawing.Size(217, 22)
        Me.CM_ErrorList_Button03.Text = "Check Selection"
        '
        'CM_ErrorList_Button03_Drop01
        '
        Me.CM_ErrorList_Button03_Drop01.Name = "CM_ErrorList_Button03_Drop01"
        Me.CM_ErrorList_Button03_Drop01.Size = New System.Drawing.Size(170, 22)
        Me.CM_ErrorList_Button03_Drop01.Text = "Check All Errors"
        Me.CM_ErrorList_Button03_Drop01.ToolTipText = "Places a check next to each error in the currently selected" & vbCrLf & "category."
        '
        'CM_ErrorList_Button03_Drop02
        '
        Me.CM_ErrorList_Button03_Drop02.Name = "CM_ErrorList_Button03_Drop02"
        Me.CM_ErrorList_Button03_Drop02.Size = New System.Drawing.Size(170, 22)
        Me.CM_ErrorList_Button03_Drop02.Text = "Uncheck All Errors"
        Me.CM_ErrorList_Button03_Drop02.ToolTipText = "Removes all checks from all items in the category you are" & vbCrLf & "currently viewing."
        '
        'CM_ErrorList_Button03_Drop03
        '
        Me.CM_ErrorList_Button03_Drop03.Name = "CM_ErrorList_Button03_Drop03"
        Me.CM_ErrorList_Button03_Drop03.Size = New System.Drawing.Size(170, 22)
        Me.CM_ErrorList_Button03_Drop03.Text = "Invert Checks"
        Me.CM_ErrorList_Button03_Drop03.ToolTipText = "If an item in the list is checked, it will become unchecked, and" & vbCrLf & "items that are not checked, will become checked."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(214, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(217, 22)
        Me.ToolStripMenuItem2.Text = "Find Error in Registry Editor"
        '
        'CM_ErrorList_Button04
        '
        Me.CM_ErrorList_Button04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CM_ErrorList_Button04_Drop02, Me.ToolStripSeparator4, Me.CM_ErrorList_Button04_Drop03, Me.CM_ErrorList_Button04_Drop05, Me.ToolStripMenuItem1, Me.CM_ErrorList_Button04_Drop04})
        Me.CM_ErrorList_Button04.Name = "CM_ErrorList_Button04"
        Me.CM_ErrorList_Button04.Size = New System.Drawing.Size(217, 22)
        Me.CM_ErrorList_Button04.Text = "Error Details"
        '
        'CM_ErrorList_Button04_Drop02
        '
        Me.CM_ErrorList_Button04_Drop02.Name = "CM_ErrorList_Button04_Drop02"
        Me.CM_ErrorList_Button04_Drop02.Size = New System.Drawing.Size(193, 22)
        Me.CM_ErrorList_Button04_Drop02.Text = "Export to File"
        Me.CM_ErrorList_Button04_Drop02.ToolTipText = resources.GetString("CM_ErrorList_Button04_Drop02.ToolTipText")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(190, 6)
        '
        'CM_ErrorList_Button04_Drop03
        '
        Me.CM_ErrorList_Button04_Drop03.Name = "CM_ErrorList_Button04_Drop03"
        Me.CM_ErrorList_Button04_Drop03.Size = New System.Drawing.Size(193, 22)
        Me.CM_ErrorList_Button04_Drop03.Text = "Copy Error Name"
        Me.CM_ErrorList_Button04_Drop03.ToolTipText = "This will copy the selected item's error name to the clipboard."
        '
        'CM_ErrorList_Button04_Drop05
        '
        Me.CM_ErrorList_Button04_Drop05.Name = "CM_ErrorList_Button04_Drop05"
        Me.CM_ErrorList_Button04_Drop05.Size = New System.Drawing.Size(193, 22)
        Me.CM_ErrorList_Button04_Drop05.Text = "Copy Error Location"
        Me.CM_ErrorList_Button04_Drop05.ToolTipText = "This will copy the selected item's error location in the registry" & vbCrLf & "to the clipboard."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItem1.Text = "Copy Error Value"
        '
        'CM_ErrorList_Button04_Drop04
        '
        Me.CM_ErrorList_Button04_Drop04.Name = "CM_ErrorList_Button04_Drop04"
        Me.CM_ErrorList_Button04_Drop04.Size = New System.Drawing.Size(193, 22)
        Me.CM_ErrorList_Button04_Drop04.Text = "Copy Error Description"
        Me.CM_ErrorList_Button04_Drop04.ToolTipText = "This will copy the selected item's error description to the clipboard."
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "res_32x32_activex.png")
        Me.ImageList1.Images.SetKeyName(1, "res_32x32_addremove.png")
        Me.ImageList1.Images.SetKeyName(2, "res_32x32_sharedfiles.png")
        Me.ImageList1.Images.SetKeyName(3, "res_32x32_shortcuts.png")
        Me.ImageList1.Images.SetKeyName(4, "res_32x32_filetypes.png")
        Me.ImageList1.Images.SetKeyName(5, "res_32x32_startupnew.png")
        Me.ImageList1.Images.SetKeyName(6, "res_32x32_sysextension.png")
        Me.ImageList1.Images.SetKeyName(7, "res_32x32_apppath.png")
        Me.ImageList1.Images.SetKeyName(8, "res_32x32_fonts.png")
        Me.ImageList1.Images.SetKeyName(9, "res_32x32_help.png")
        Me.ImageList1.Images.SetKeyName(10, "res_32x32_deep.png")
        Me.ImageList1.Images.SetKeyName(11, "lock.png")
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(8, 464)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(187, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Right-click on an item for more options."
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Location = New System.Drawing.Point(590, 468)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(92, 31)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "Close"
        '
        'ExporttoFile
        '
        Me.ExporttoFile.Filter = "Text File (*.txt)|*.txt|CSV File (Excel Ready) (*.csv)|*.csv|All Files (*.*)|*.*"
        '
        'frm_errors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton1
        Me.ClientSize = New System.Drawing.Size(689, 534)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimumSize = New System.Drawing.Size(636, 494)
        Me.Name = "frm_errors"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Errors Discovered"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CM_ErrorList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RichListView1 As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CM_ErrorList As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CM_ErrorList_Button01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CM_ErrorList_Button03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button03_Drop01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button03_Drop02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button03_Drop03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CM_ErrorList_Button04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button04_Drop02 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CM_ErrorList_Button04_Drop03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button04_Drop05 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_ErrorList_Button04_Drop04 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExporttoFile As System.Windows.Forms.SaveFileDialog
End Class
