Imports LidorSystems.IntegralUI.Lists
Imports LidorSystems.IntegralUI.Lists.Style

Partial Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_scanner))
        Dim ListColumnFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle()
        Dim BorderCornerShape1 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim BorderCornerShape2 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim ListViewColumn1 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListColumnFormatStyle2 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle()
        Dim ListViewColumn2 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListColumnFormatStyle3 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle()
        Dim ListViewColumn3 As LidorSystems.IntegralUI.Lists.ListViewColumn = New LidorSystems.IntegralUI.Lists.ListViewColumn()
        Dim ListColumnFormatStyle4 As LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListColumnFormatStyle()
        Dim ControlFormatStyle1 As LidorSystems.IntegralUI.Style.ControlFormatStyle = New LidorSystems.IntegralUI.Style.ControlFormatStyle()
        Dim BorderCornerShape3 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim ListViewGroupFormatStyle1 As LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle = New LidorSystems.IntegralUI.Lists.Style.ListViewGroupFormatStyle()
        Dim BorderCornerShape4 As LidorSystems.IntegralUI.Style.BorderCornerShape = New LidorSystems.IntegralUI.Style.BorderCornerShape()
        Dim ListViewItem1 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem1 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle1 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem2 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle2 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem3 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle3 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem2 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem4 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle4 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem5 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle5 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem6 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle6 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem3 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem7 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle7 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem8 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle8 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem9 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle9 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem4 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem10 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle10 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem11 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle11 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem12 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle12 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem5 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem13 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle13 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem14 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle14 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem15 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle15 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem6 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem16 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle16 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem17 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle17 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem18 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle18 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem7 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem19 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle19 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem20 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle20 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem21 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle21 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem8 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem22 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle22 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem23 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle23 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem24 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle24 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem9 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem25 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle25 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem26 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle26 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem27 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle27 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem10 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem28 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle28 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem29 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle29 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem30 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle30 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewItem11 As LidorSystems.IntegralUI.Lists.ListViewItem = New LidorSystems.IntegralUI.Lists.ListViewItem()
        Dim ListViewSubItem31 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle31 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem32 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle32 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Dim ListViewSubItem33 As LidorSystems.IntegralUI.Lists.ListViewSubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem()
        Dim ListItemColorStyle33 As LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle = New LidorSystems.IntegralUI.Lists.Style.ListItemColorStyle()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_next = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.Scan_StartupApps = New System.ComponentModel.BackgroundWorker()
        Me.Scan_RecentShortcuts = New System.ComponentModel.BackgroundWorker()
        Me.Scan_DeepAnalysis = New System.ComponentModel.BackgroundWorker()
        Me.Scan_AddRemoveProgramEntries = New System.ComponentModel.BackgroundWorker()
        Me.Scan_FileTypes = New System.ComponentModel.BackgroundWorker()
        Me.Scan_HelpFiles = New System.ComponentModel.BackgroundWorker()
        Me.Scan_SharedFilesAssemblies = New System.ComponentModel.BackgroundWorker()
        Me.Timer_GUIUpdater = New System.Windows.Forms.Timer(Me.components)
        Me.Scan_ApplicationPaths = New System.ComponentModel.BackgroundWorker()
        Me.Scan_SystemExtensions = New System.ComponentModel.BackgroundWorker()
        Me.Scan_FontFiles = New System.ComponentModel.BackgroundWorker()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.linklabel_export = New System.Windows.Forms.LinkLabel()
        Me.RichListView1 = New LidorSystems.IntegralUI.Lists.ListView()
        Me.Scan_ActiveXDLLCOM = New System.ComponentModel.BackgroundWorker()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Gif_LoadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.ExporttoFile = New System.Windows.Forms.SaveFileDialog()
        Me.LoadingGif = New DevExpress.XtraEditors.PanelControl()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadingGif, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "res_16x16_activex.png")
        Me.ImageList1.Images.SetKeyName(1, "res_16x16_uninstall.png")
        Me.ImageList1.Images.SetKeyName(2, "res_16x16_shared.png")
        Me.ImageList1.Images.SetKeyName(3, "res_16x16_shortcuts.png")
        Me.ImageList1.Images.SetKeyName(4, "res_16x16_filetype.png")
        Me.ImageList1.Images.SetKeyName(5, "res_16x16_startup.png")
        Me.ImageList1.Images.SetKeyName(6, "16x16_activex_one.png")
        Me.ImageList1.Images.SetKeyName(7, "res_16x16_apppath.png")
        Me.ImageList1.Images.SetKeyName(8, "res_16x16_font.png")
        Me.ImageList1.Images.SetKeyName(9, "res_16x16_help.png")
        Me.ImageList1.Images.SetKeyName(10, "res_16x16_deep.png")
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Location = New System.Drawing.Point(497, 412)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(97, 28)
        Me.SimpleButton1.TabIndex = 58
        Me.SimpleButton1.Text = "Close"
        '
        'btn_next
        '
        Me.btn_next.Location = New System.Drawing.Point(326, 412)
        Me.btn_next.Name = "btn_next"
        Me.btn_next.Size = New System.Drawing.Size(128, 28)
        Me.btn_next.TabIndex = 59
        Me.btn_next.Text = "Begin Scan"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(8, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(424, 18)
        Me.LabelControl1.TabIndex = 61
        Me.LabelControl1.Text = "Check the categories below that you wish to scan for errors."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel1.Location = New System.Drawing.Point(29, 100)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(94, 14)
        Me.LinkLabel1.TabIndex = 66
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "One-Click Repair"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel2.Location = New System.Drawing.Point(29, 365)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(61, 14)
        Me.LinkLabel2.TabIndex = 67
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "View FAQ"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel3.Location = New System.Drawing.Point(29, 396)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(98, 14)
        Me.LinkLabel3.TabIndex = 68
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Contact Support"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel4.Location = New System.Drawing.Point(29, 141)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(98, 14)
        Me.LinkLabel4.TabIndex = 69
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Recovery Center"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(79, 307)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CheckEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2.Properties.Caption = "Check None"
        Me.CheckEdit2.Properties.LookAndFeel.SkinName = "Lilian"
        Me.CheckEdit2.Size = New System.Drawing.Size(84, 18)
        Me.CheckEdit2.TabIndex = 76
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(7, 307)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "Check All"
        Me.CheckEdit1.Properties.LookAndFeel.SkinName = "Lilian"
        Me.CheckEdit1.Size = New System.Drawing.Size(66, 18)
        Me.CheckEdit1.TabIndex = 75
        '
        'Scan_StartupApps
        '
        Me.Scan_StartupApps.WorkerReportsProgress = True
        Me.Scan_StartupApps.WorkerSupportsCancellation = True
        '
        'Scan_RecentShortcuts
        '
        Me.Scan_RecentShortcuts.WorkerReportsProgress = True
        Me.Scan_RecentShortcuts.WorkerSupportsCancellation = True
        '
        'Scan_DeepAnalysis
        '
        Me.Scan_DeepAnalysis.WorkerReportsProgress = True
        Me.Scan_DeepAnalysis.WorkerSupportsCancellation = True
        '
        'Scan_AddRemoveProgramEntries
        '
        Me.Scan_AddRemoveProgramEntries.WorkerReportsProgress = True
        Me.Scan_AddRemoveProgramEntries.WorkerSupportsCancellation = True
        '
        'Scan_FileTypes
        '
        Me.Scan_FileTypes.WorkerReportsProgress = True
        Me.Scan_FileTypes.WorkerSupportsCancellation = True
        '
        'Scan_HelpFiles
        '
        Me.Scan_HelpFiles.WorkerReportsProgress = True
        Me.Scan_HelpFiles.WorkerSupportsCancellation = True
        '
        'Scan_SharedFilesAssemblies
        '
        Me.Scan_SharedFilesAssemblies.WorkerReportsProgress = True
        Me.Scan_SharedFilesAssemblies.WorkerSupportsCancellation = True
        '
        'Timer_GUIUpdater
        '
        Me.Timer_GUIUpdater.Interval = 1
        '
        'Scan_ApplicationPaths
        '
        Me.Scan_ApplicationPaths.WorkerReportsProgress = True
        Me.Scan_ApplicationPaths.WorkerSupportsCancellation = True
        '
        'Scan_SystemExtensions
        '
        Me.Scan_SystemExtensions.WorkerReportsProgress = True
        Me.Scan_SystemExtensions.WorkerSupportsCancellation = True
        '
        'Scan_FontFiles
        '
        Me.Scan_FontFiles.WorkerReportsProgress = True
        Me.Scan_FontFiles.WorkerSupportsCancellation = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "Registry Repair - XP Repair Pro"
        Me.NotifyIcon1.Visible = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.linklabel_export)
        Me.Panel1.Controls.Add(Me.RichListView1)
        Me.Panel1.Controls.Add(Me.CheckEdit1)
        Me.Panel1.Controls.Add(Me.CheckEdit2)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Location = New System.Drawing.Point(162, 73)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(444, 328)
        Me.Panel1.TabIndex = 77
        '
        'linklabel_export
        '
        Me.linklabel_export.AutoSize = True
        Me.linklabel_export.BackColor = System.Drawing.Color.Transparent
        Me.linklabel_export.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linklabel_export.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linklabel_export.LinkColor = System.Drawing.Color.Green
        Me.linklabel_export.Location = New System.Drawing.Point(321, 308)
        Me.linklabel_export.Name = "linklabel_export"
        Me.linklabel_export.Size = New System.Drawing.Size(109, 13)
        Me.linklabel_export.TabIndex = 88
        Me.linklabel_export.TabStop = True
        Me.linklabel_export.Text = "Export Results to File"
        Me.linklabel_export.Visible = False
        '
        'RichListView1
        '
        Me.RichListView1.CheckBoxes = True
        ListColumnFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape1.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape1.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape1.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape1.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        ListColumnFormatStyle1.BorderCornerShape = BorderCornerShape1
        BorderCornerShape2.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape2.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape2.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape2.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        ListColumnFormatStyle1.HeaderBorderCornerShape = BorderCornerShape2
        Me.RichListView1.ColumnFormatStyle = ListColumnFormatStyle1
        ListViewColumn1.FooterText = "Footer 1"
        ListColumnFormatStyle2.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListColumnFormatStyle2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListViewColumn1.FormatStyle = ListColumnFormatStyle2
        ListViewColumn1.HeaderText = "Scan Category"
        ListViewColumn1.Width = 251
        ListViewColumn2.ContentControlVisibility = LidorSystems.IntegralUI.Lists.ContentControlVisibility.None
        ListViewColumn2.ContentType = LidorSystems.IntegralUI.Lists.ColumnContentType.ProgressBar
        ListViewColumn2.FooterText = "Footer 2"
        ListColumnFormatStyle3.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListColumnFormatStyle3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListViewColumn2.FormatStyle = ListColumnFormatStyle3
        ListViewColumn2.HeaderText = "Progress"
        ListViewColumn2.Width = 158
        ListViewColumn3.ContentType = LidorSystems.IntegralUI.Lists.ColumnContentType.Text
        ListViewColumn3.FooterText = "Footer 3"
        ListColumnFormatStyle4.FooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListColumnFormatStyle4.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ListViewColumn3.FormatStyle = ListColumnFormatStyle4
        ListViewColumn3.HeaderText = "Click to View Results"
        ListViewColumn3.Visible = False
        ListViewColumn3.Width = 146
        Me.RichListView1.Columns.AddRange(New Object() {ListViewColumn1, ListViewColumn2, ListViewColumn3})
        Me.RichListView1.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.RichListView1.ContentPanel.Location = New System.Drawing.Point(2, 2)
        Me.RichListView1.ContentPanel.Name = ""
        Me.RichListView1.ContentPanel.Size = New System.Drawing.Size(421, 270)
        Me.RichListView1.ContentPanel.TabIndex = 3
        Me.RichListView1.ContentPanel.TabStop = False
        Me.RichListView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichListView1.Footer = False
        BorderCornerShape3.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape3.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape3.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape3.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        ControlFormatStyle1.BorderCornerShape = BorderCornerShape3
        Me.RichListView1.FormatStyle = ControlFormatStyle1
        ListViewGroupFormatStyle1.BorderCornerRadius = 1
        BorderCornerShape4.BottomLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape4.BottomRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape4.TopLeft = LidorSystems.IntegralUI.Style.CornerShape.Round
        BorderCornerShape4.TopRight = LidorSystems.IntegralUI.Style.CornerShape.Round
        ListViewGroupFormatStyle1.BorderCornerShape = BorderCornerShape4
        Me.RichListView1.GroupFormatStyle = ListViewGroupFormatStyle1
        Me.RichListView1.ImageList = Me.ImageList1
        ListViewItem1.Checked = True
        ListViewItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem1.ImageIndex = 0
        ListViewItem1.SelectedImageIndex = 0
        ListViewSubItem1.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem1.FocusedStyle = ListItemColorStyle1
        ListViewSubItem1.ImageIndex = 0
        ListViewSubItem1.Text = "ActiveX, DLL, and COM"
        ListViewSubItem2.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem2.FocusedStyle = ListItemColorStyle2
        ListViewSubItem2.Text = "Item 2"
        ListViewSubItem3.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem3.FocusedStyle = ListItemColorStyle3
        ListViewItem1.SubItems.AddRange(New Object() {ListViewSubItem1, ListViewSubItem2, ListViewSubItem3})
        ListViewItem1.Text = "Item 1"
        ListViewItem2.Checked = True
        ListViewItem2.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem2.ImageIndex = 1
        ListViewItem2.SelectedImageIndex = 1
        ListViewSubItem4.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem4.FocusedStyle = ListItemColorStyle4
        ListViewSubItem4.Text = "Add/Remove Program Entries"
        ListViewSubItem5.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem5.FocusedStyle = ListItemColorStyle5
        ListViewSubItem5.Text = "Item 2"
        ListViewSubItem6.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem6.FocusedStyle = ListItemColorStyle6
        ListViewItem2.SubItems.AddRange(New Object() {ListViewSubItem4, ListViewSubItem5, ListViewSubItem6})
        ListViewItem2.Text = "Item 2"
        ListViewItem3.Checked = True
        ListViewItem3.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem3.ImageIndex = 2
        ListViewItem3.SelectedImageIndex = 2
        ListViewSubItem7.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem7.FocusedStyle = ListItemColorStyle7
        ListViewSubItem7.Text = "Shared Files and Assemblies"
        ListViewSubItem8.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem8.FocusedStyle = ListItemColorStyle8
        ListViewSubItem8.Text = "Item 2"
        ListViewSubItem9.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem9.FocusedStyle = ListItemColorStyle9
        ListViewItem3.SubItems.AddRange(New Object() {ListViewSubItem7, ListViewSubItem8, ListViewSubItem9})
        ListViewItem3.Text = "Item 3"
        ListViewItem4.Checked = True
        ListViewItem4.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem4.ImageIndex = 3
        ListViewItem4.SelectedImageIndex = 3
        ListViewSubItem10.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem10.FocusedStyle = ListItemColorStyle10
        ListViewSubItem10.Text = "Recently Used Shortcuts"
        ListViewSubItem11.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem11.FocusedStyle = ListItemColorStyle11
        ListViewSubItem11.Text = "Item 2"
        ListViewSubItem12.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem12.FocusedStyle = ListItemColorStyle12
        ListViewItem4.SubItems.AddRange(New Object() {ListViewSubItem10, ListViewSubItem11, ListViewSubItem12})
        ListViewItem4.Text = "Item 4"
        ListViewItem5.Checked = True
        ListViewItem5.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem5.ImageIndex = 4
        ListViewItem5.SelectedImageIndex = 4
        ListViewSubItem13.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem13.FocusedStyle = ListItemColorStyle13
        ListViewSubItem13.Text = "File Types and Associations"
        ListViewSubItem14.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem14.FocusedStyle = ListItemColorStyle14
        ListViewSubItem14.Text = "Item 2"
        ListViewSubItem15.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem15.FocusedStyle = ListItemColorStyle15
        ListViewItem5.SubItems.AddRange(New Object() {ListViewSubItem13, ListViewSubItem14, ListViewSubItem15})
        ListViewItem5.Text = "Item 5"
        ListViewItem6.Checked = True
        ListViewItem6.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem6.ImageIndex = 5
        ListViewItem6.SelectedImageIndex = 5
        ListViewSubItem16.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem16.FocusedStyle = ListItemColorStyle16
        ListViewSubItem16.Text = "Malicious/Unwanted Startup Programs"
        ListViewSubItem17.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem17.FocusedStyle = ListItemColorStyle17
        ListViewSubItem17.Text = "Item 2"
        ListViewSubItem18.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem18.FocusedStyle = ListItemColorStyle18
        ListViewItem6.SubItems.AddRange(New Object() {ListViewSubItem16, ListViewSubItem17, ListViewSubItem18})
        ListViewItem6.Text = "Item 6"
        ListViewItem7.Checked = True
        ListViewItem7.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem7.ImageIndex = 6
        ListViewItem7.SelectedImageIndex = 6
        ListViewSubItem19.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem19.FocusedStyle = ListItemColorStyle19
        ListViewSubItem19.Text = "Invalid System Extensions"
        ListViewSubItem20.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem20.FocusedStyle = ListItemColorStyle20
        ListViewSubItem20.Text = "Item 2"
        ListViewSubItem21.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem21.FocusedStyle = ListItemColorStyle21
        ListViewItem7.SubItems.AddRange(New Object() {ListViewSubItem19, ListViewSubItem20, ListViewSubItem21})
        ListViewItem7.Text = "Item 7"
        ListViewItem8.Checked = True
        ListViewItem8.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem8.ImageIndex = 7
        ListViewItem8.SelectedImageIndex = 7
        ListViewSubItem22.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem22.FocusedStyle = ListItemColorStyle22
        ListViewSubItem22.Text = "Application Path Errors"
        ListViewSubItem23.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem23.FocusedStyle = ListItemColorStyle23
        ListViewSubItem23.Text = "Item 2"
        ListViewSubItem24.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem24.FocusedStyle = ListItemColorStyle24
        ListViewItem8.SubItems.AddRange(New Object() {ListViewSubItem22, ListViewSubItem23, ListViewSubItem24})
        ListViewItem8.Text = "Item 8"
        ListViewItem9.Checked = True
        ListViewItem9.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem9.ImageIndex = 8
        ListViewItem9.SelectedImageIndex = 8
        ListViewSubItem25.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem25.FocusedStyle = ListItemColorStyle25
        ListViewSubItem25.Text = "Invalid Font Entries"
        ListViewSubItem26.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem26.FocusedStyle = ListItemColorStyle26
        ListViewSubItem26.Text = "Item 2"
        ListViewSubItem27.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem27.FocusedStyle = ListItemColorStyle27
        ListViewItem9.SubItems.AddRange(New Object() {ListViewSubItem25, ListViewSubItem26, ListViewSubItem27})
        ListViewItem9.Text = "Item 9"
        ListViewItem10.Checked = True
        ListViewItem10.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem10.ImageIndex = 9
        ListViewItem10.SelectedImageIndex = 9
        ListViewSubItem28.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem28.FocusedStyle = ListItemColorStyle28
        ListViewSubItem28.Text = "Missing Help Files"
        ListViewSubItem29.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem29.FocusedStyle = ListItemColorStyle29
        ListViewSubItem29.Text = "Item 2"
        ListViewSubItem30.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem30.FocusedStyle = ListItemColorStyle30
        ListViewItem10.SubItems.AddRange(New Object() {ListViewSubItem28, ListViewSubItem29, ListViewSubItem30})
        ListViewItem10.Text = "Item 10"
        ListViewItem11.Checked = True
        ListViewItem11.CheckState = System.Windows.Forms.CheckState.Checked
        ListViewItem11.ImageIndex = 10
        ListViewItem11.Selected = True
        ListViewItem11.SelectedImageIndex = 10
        ListViewSubItem31.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem31.FocusedStyle = ListItemColorStyle31
        ListViewSubItem31.Selected = True
        ListViewSubItem31.Text = "Deep Registry Error Analysis"
        ListViewSubItem32.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem32.FocusedStyle = ListItemColorStyle32
        ListViewSubItem32.Text = "Item 2"
        ListViewSubItem33.ControlImageCaptured = LidorSystems.IntegralUI.ControlImageCaptured.None
        ListViewSubItem33.FocusedStyle = ListItemColorStyle33
        ListViewItem11.SubItems.AddRange(New Object() {ListViewSubItem31, ListViewSubItem32, ListViewSubItem33})
        ListViewItem11.Text = "Item 11"
        Me.RichListView1.Items.AddRange(New Object() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11})
        Me.RichListView1.Location = New System.Drawing.Point(8, 26)
        Me.RichListView1.Name = "RichListView1"
        Me.RichListView1.Size = New System.Drawing.Size(425, 274)
        Me.RichListView1.TabIndex = 77
        Me.RichListView1.Text = "ListView1"
        '
        'Scan_ActiveXDLLCOM
        '
        Me.Scan_ActiveXDLLCOM.WorkerReportsProgress = True
        Me.Scan_ActiveXDLLCOM.WorkerSupportsCancellation = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.res_16x16_faq
        Me.PictureBox4.Location = New System.Drawing.Point(7, 365)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 72
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.res_16x16_contactsupport
        Me.PictureBox3.Location = New System.Drawing.Point(7, 396)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 71
        Me.PictureBox3.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.jalnemex5_vert_broken
        Me.PictureBox6.Location = New System.Drawing.Point(149, 81)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 350)
        Me.PictureBox6.TabIndex = 57
        Me.PictureBox6.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.jalnemex5_repair_scanbanner1
        Me.PictureBox2.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(609, 69)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'Gif_LoadTimer
        '
        Me.Gif_LoadTimer.Interval = 75
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.BarStaticItem2})
        Me.BarManager1.MaxItemId = 3
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "0 Errors"
        Me.BarStaticItem2.Id = 1
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Caption = "Ready."
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.jalnemex5_recover_16
        Me.PictureBox7.Location = New System.Drawing.Point(7, 141)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 74
        Me.PictureBox7.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ok
        Me.PictureBox1.Location = New System.Drawing.Point(7, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(610, 424)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(11, 18)
        Me.LabelControl9.TabIndex = 81
        Me.LabelControl9.Text = "7"
        Me.LabelControl9.Visible = False
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel7.Location = New System.Drawing.Point(29, 180)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(87, 14)
        Me.LinkLabel7.TabIndex = 82
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Control Center"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel8.Location = New System.Drawing.Point(29, 332)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(105, 14)
        Me.LinkLabel8.TabIndex = 83
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Enter Registration"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel9.Location = New System.Drawing.Point(29, 301)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(112, 14)
        Me.LinkLabel9.TabIndex = 84
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Place Secure Order"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.ico_alpha_logonui_create_16x16
        Me.PictureBox9.Location = New System.Drawing.Point(7, 332)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 85
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.unlock
        Me.PictureBox10.Location = New System.Drawing.Point(7, 301)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 86
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.jalnemex5_16
        Me.PictureBox11.Location = New System.Drawing.Point(7, 180)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 87
        Me.PictureBox11.TabStop = False
        '
        'ExporttoFile
        '
        Me.ExporttoFile.Filter = "Text File (*.txt)|*.txt|CSV File (Excel Ready) (*.csv)|*.csv|All Files (*.*)|*.*"
        '
        'LoadingGif
        '
        Me.LoadingGif.Appearance.BackColor = System.Drawing.Color.White
        Me.LoadingGif.Appearance.Options.UseBackColor = True
        Me.LoadingGif.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LoadingGif.Location = New System.Drawing.Point(547, 11)
        Me.LoadingGif.LookAndFeel.SkinName = "The Asphalt World"
        Me.LoadingGif.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LoadingGif.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LoadingGif.Name = "LoadingGif"
        Me.LoadingGif.Size = New System.Drawing.Size(47, 47)
        Me.LoadingGif.TabIndex = 88
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'frm_scanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleButton1
        Me.ClientSize = New System.Drawing.Size(607, 476)
        Me.Controls.Add(Me.LoadingGif)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btn_next)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_scanner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "System Maintenance and Repair Wizard  -  XP Repair Pro"
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.RichListView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadingGif, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
