Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ImageL = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New DevExpress.XtraEditors.SimpleButton
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton
        Me.AnalysisWorker = New System.ComponentModel.BackgroundWorker
        Me.FixingWorker = New System.ComponentModel.BackgroundWorker
        Me.RestoringWorker = New System.ComponentModel.BackgroundWorker
        Me.BackupRegistryW = New System.ComponentModel.BackgroundWorker
        Me.SendingReportWorker = New System.ComponentModel.BackgroundWorker
        Me.SelectBackupW = New System.ComponentModel.BackgroundWorker
        Me.ResolvingW = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DeleteBackupW = New System.ComponentModel.BackgroundWorker
        Me.DefragmentingWorker = New System.ComponentModel.BackgroundWorker
        Me.DeleteLanguageW = New System.ComponentModel.BackgroundWorker
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayIconMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.BackupAndRestoreRegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EventsManagerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectRegistrybackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreRegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.CreateRegistryBackupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AnalyzeAndFixRegistryErrorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreSystemRegistryToDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.OpenRegistryRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistryToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistryRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OneClickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.WinRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartupManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistryOptimizerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefragToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.RegEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiskRepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ControlsConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DefragWorker = New System.ComponentModel.BackgroundWorker
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.Picture_6 = New System.Windows.Forms.PictureBox
        Me.StepIcon5 = New System.Windows.Forms.PictureBox
        Me.StepCheck4 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon4 = New System.Windows.Forms.PictureBox
        Me.StepCheck3 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon3 = New System.Windows.Forms.PictureBox
        Me.StepCheck2 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon2 = New System.Windows.Forms.PictureBox
        Me.StepCheck6 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon1 = New System.Windows.Forms.PictureBox
        Me.StepCheck1 = New DevExpress.XtraEditors.CheckEdit
        Me.Picture_8 = New System.Windows.Forms.PictureBox
        Me.CheckEdit8 = New DevExpress.XtraEditors.CheckEdit
        Me.Picture_12 = New System.Windows.Forms.PictureBox
        Me.CheckEdit7 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon7 = New System.Windows.Forms.PictureBox
        Me.StepCheck7 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon6 = New System.Windows.Forms.PictureBox
        Me.StepCheck5 = New DevExpress.XtraEditors.CheckEdit
        Me.ProgressBar1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar10 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar8 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar9 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar5 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar6 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar7 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar2 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar3 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressBar4 = New DevExpress.XtraEditors.ProgressBarControl
        Me.StepCheck9 = New DevExpress.XtraEditors.CheckEdit
        Me.StepCheck8 = New DevExpress.XtraEditors.CheckEdit
        Me.StepIcon8 = New System.Windows.Forms.PictureBox
        Me.DetailsLink = New System.Windows.Forms.LinkLabel
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.StepIcon9 = New System.Windows.Forms.PictureBox
        Me.BarsMain = New DevExpress.XtraBars.BarManager(Me.components)
        Me.MainMenu = New DevExpress.XtraBars.Bar
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.ItemExit = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.ItemAbout = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItemH1 = New DevExpress.XtraBars.BarButtonItem
        Me.StatusToolbar = New DevExpress.XtraBars.Bar
        Me.BarEdit1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.CheckEdit20 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit1001 = New DevExpress.XtraEditors.CheckEdit
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.TrayIconMenu.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepCheck8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StepIcon9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarsMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1001.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = CipherStrings.DefaultSkinName
        '
        'ImageL
        '
        Me.ImageL.ImageStream = CType(resources.GetObject(CipherStrings.ImageListStreamKey), System.Windows.Forms.ImageListStreamer)
        Me.ImageL.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageL.Images.SetKeyName(0, CipherStrings.ImageKey0)
        Me.ImageL.Images.SetKeyName(1, CipherStrings.ImageKey1)
        Me.ImageL.Images.SetKeyName(2, CipherStrings.ImageKey2)
        Me.ImageL.Images.SetKeyName(3, CipherStrings.ImageKey3)
        Me.ImageL.Images.SetKeyName(4, CipherStrings.ImageKey4)
        Me.ImageL.Images.SetKeyName(5, CipherStrings.ImageKey5)
        Me.ImageL.Images.SetKeyName(6, CipherStrings.ImageKey6)
        Me.ImageL.Images.SetKeyName(7, CipherStrings.ImageKey7)
        Me.ImageL.Images.SetKeyName(8, CipherStrings.ImageKey8)
        Me.ImageL.Images.SetKeyName(9, CipherStrings.ImageKey9)
        Me.ImageL.Images.SetKeyName(10, CipherStrings.ImageKey10)
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(600, 444)
        Me.Button2.Name = CipherStrings.Button2Name
        Me.Button2.Size = New System.Drawing.Size(97, 28)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = CipherStrings.Button2Text
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(386, 444)
        Me.Button1.Name = CipherStrings.Button1Name
        Me.Button1.Size = New System.Drawing.Size(128, 28)
        Me.Button1.TabIndex = 59
        Me.Button1.Text = CipherStrings.Button1Text
        '
        'AnalysisWorker
        '
        Me.AnalysisWorker.WorkerReportsProgress = True
        Me.AnalysisWorker.WorkerSupportsCancellation = True
        '
        'FixingWorker
        '
        Me.FixingWorker.WorkerReportsProgress = True
        Me.FixingWorker.WorkerSupportsCancellation = True
        '
        'RestoringWorker
        '
        Me.RestoringWorker.WorkerReportsProgress = True
        Me.RestoringWorker.WorkerSupportsCancellation = True
        '
        'BackupRegistryW
        '
        Me.BackupRegistryW.WorkerReportsProgress = True
        Me.BackupRegistryW.WorkerSupportsCancellation = True
        '
        'SendingReportWorker
        '
        Me.SendingReportWorker.WorkerReportsProgress = True
        Me.SendingReportWorker.WorkerSupportsCancellation = True
        '
        'SelectBackupW
        '
        Me.SelectBackupW.WorkerReportsProgress = True
        Me.SelectBackupW.WorkerSupportsCancellation = True
        '
        'ResolvingW
        '
        Me.ResolvingW.WorkerReportsProgress = True
        Me.ResolvingW.WorkerSupportsCancellation = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'DeleteBackupW
        '
        Me.DeleteBackupW.WorkerReportsProgress = True
        Me.DeleteBackupW.WorkerSupportsCancellation = True
        '
        'DefragmentingWorker
        '
        Me.DefragmentingWorker.WorkerReportsProgress = True
        Me.DefragmentingWorker.WorkerSupportsCancellation = True
        '
        'DeleteLanguageW
        '
        Me.DeleteLanguageW.WorkerReportsProgress = True
        Me.DeleteLanguageW.WorkerSupportsCancellation = True
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayIconMenu
        Me.TrayIcon.Text = CipherStrings.TrayIconText
        '
        'TrayIconMenu
        '
        Me.TrayIconMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowProgramToolStripMenuItem, Me.ToolStripSeparator7, Me.BackupAndRestoreRegistryToolStripMenuItem, Me.RegistryToolsToolStripMenuItem, Me.ToolStripSeparator2, Me.ControlsConfigurationToolStripMenuItem, Me.ToolStripSeparator10, Me.ExitToolStripMenuItem1})
        Me.TrayIconMenu.Name = CipherStrings.TrayIconMenuName
        Me.TrayIconMenu.Size = New System.Drawing.Size(170, 132)
        '
        'ShowProgramToolStripMenuItem
        '
        Me.ShowProgramToolStripMenuItem.Name = CipherStrings.ShowProgramItemName
        Me.ShowProgramToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ShowProgramToolStripMenuItem.Text = CipherStrings.ShowProgramItemText
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = CipherStrings.Separator7Name
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(166, 6)
        '
        'BackupAndRestoreRegistryToolStripMenuItem
        '
        Me.BackupAndRestoreRegistryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventsManagerToolStripMenuItem1, Me.ToolStripSeparator1, Me.SelectRegistrybackupToolStripMenuItem, Me.RestoreRegistryToolStripMenuItem, Me.ToolStripSeparator5, Me.CreateRegistryBackupToolStripMenuItem1, Me.ToolStripSeparator8, Me.AnalyzeAndFixRegistryErrorsToolStripMenuItem1, Me.RestoreSystemRegistryToDefaultsToolStripMenuItem, Me.ToolStripSeparator3, Me.OpenRegistryRepairToolStripMenuItem})
        Me.BackupAndRestoreRegistryToolStripMenuItem.Name = CipherStrings.BackupRestoreItemName
        Me.BackupAndRestoreRegistryToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.BackupAndRestoreRegistryToolStripMenuItem.Text = CipherStrings.BackupRestoreItemText
        '
        'EventsManagerToolStripMenuItem1
        '
        Me.EventsManagerToolStripMenuItem1.Image = Resources2.HelpRound16Image
        Me.EventsManagerToolStripMenuItem1.Name = CipherStrings.EventsManagerItemName
        Me.EventsManagerToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.EventsManagerToolStripMenuItem1.Text = CipherStrings.EventsManagerItemText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = CipherStrings.Separator1Name
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(178, 6)
        '
        'SelectRegistrybackupToolStripMenuItem
        '
        Me.SelectRegistrybackupToolStripMenuItem.Name = CipherStrings.SelectBackupItemName
        Me.SelectRegistrybackupToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SelectRegistrybackupToolStripMenuItem.Text = CipherStrings.SelectBackupItemText
        Me.SelectRegistrybackupToolStripMenuItem.Visible = False
        '
        'RestoreRegistryToolStripMenuItem
        '
        Me.RestoreRegistryToolStripMenuItem.Name = CipherStrings.RestoreRegistryItemName
        Me.RestoreRegistryToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.RestoreRegistryToolStripMenuItem.Text = CipherStrings.RestoreRegistryItemText
        Me.RestoreRegistryToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = CipherStrings.Separator5Name
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        Me.ToolStripSeparator5.Visible = False
        '
        'CreateRegistryBackupToolStripMenuItem1
        '
        Me.CreateRegistryBackupToolStripMenuItem1.Name = CipherStrings.CreateBackupItemName
        Me.CreateRegistryBackupToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.CreateRegistryBackupToolStripMenuItem1.Text = CipherStrings.CreateBackupItemText
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = CipherStrings.Separator8Name
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(178, 6)
        '
        'AnalyzeAndFixRegistryErrorsToolStripMenuItem1
        '
        Me.AnalyzeAndFixRegistryErrorsToolStripMenuItem1.Name = CipherStrings.AnalyzeFixItemName
        Me.AnalyzeAndFixRegistryErrorsToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.AnalyzeAndFixRegistryErrorsToolStripMenuItem1.Text = CipherStrings.AnalyzeFixItemText
        '
        'RestoreSystemRegistryToDefaultsToolStripMenuItem
        '
        Me.RestoreSystemRegistryToDefaultsToolStripMenuItem.Name = CipherStrings.RestoreDefaultsItemName
        Me.RestoreSystemRegistryToDefaultsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.RestoreSystemRegistryToDefaultsToolStripMenuItem.Text = CipherStrings.RestoreDefaultsItemText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = CipherStrings.Separator3Name
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(178, 6)
        '
        'OpenRegistryRepairToolStripMenuItem
        '
        Me.OpenRegistryRepairToolStripMenuItem.Image = Resources2.Jalnemex6Image16
        Me.OpenRegistryRepairToolStripMenuItem.Name = CipherStrings.OpenRepairItemName
        Me.OpenRegistryRepairToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.OpenRegistryRepairToolStripMenuItem.Text = CipherStrings.OpenRepairItemText
        '
        'RegistryToolsToolStripMenuItem
        '
        Me.RegistryToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistryRepairToolStripMenuItem, Me.OneClickToolStripMenuItem, Me.ToolStripSeparator4, Me.WinRepairToolStripMenuItem, Me.StartupManagerToolStripMenuItem, Me.RegistryOptimizerToolStripMenuItem, Me.DefragToolStripMenuItem, Me.ToolStripSeparator6, Me.RegEditToolStripMenuItem, Me.DiskRepairToolStripMenuItem})
        Me.RegistryToolsToolStripMenuItem.Name = CipherStrings.RegistryToolsItemName
        Me.RegistryToolsToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RegistryToolsToolStripMenuItem.Text = CipherStrings.RegistryToolsItemText
        '
        'RegistryRepairToolStripMenuItem
        '
        Me.RegistryRepairToolStripMenuItem.Image = Resources2.Jalnemex6Image16
        Me.RegistryRepairToolStripMenuItem.Name = CipherStrings.RegistryRepairItemName
        Me.RegistryRepairToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.RegistryRepairToolStripMenuItem.Text = CipherStrings.RegistryRepairItemText
        '
        'OneClickToolStripMenuItem
        '
        Me.OneClickToolStripMenuItem.Image = Resources2.OneClick16Image
        Me.OneClickToolStripMenuItem.Name = CipherStrings.OneClickItemName
        Me.OneClickToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OneClickToolStripMenuItem.Text = CipherStrings.OneClickItemText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = CipherStrings.Separator4Name
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(219, 6)
        '
        'WinRepairToolStripMenuItem
        '
        Me.WinRepairToolStripMenuItem.Enabled = False
        Me.WinRepairToolStripMenuItem.Image = Resources2.WinRepair16Image
        Me.WinRepairToolStripMenuItem.Name = CipherStrings.WinRepairItemName
        Me.WinRepairToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.WinRepairToolStripMenuItem.Text = CipherStrings.WinRepairItemText
        '
        'StartupManagerToolStripMenuItem
        '
        Me.StartupManagerToolStripMenuItem.Image = Resources2.StartupMgr16Image
        Me.StartupManagerToolStripMenuItem.Name = CipherStrings.StartupManagerItemName
        Me.StartupManagerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.StartupManagerToolStripMenuItem.Text = CipherStrings.StartupManagerItemText
        '
        'RegistryOptimizerToolStripMenuItem
        '
        Me.RegistryOptimizerToolStripMenuItem.Image = Resources2.RegOpt16Image
        Me.RegistryOptimizerToolStripMenuItem.Name = CipherStrings.RegistryOptimizerItemName
        Me.RegistryOptimizerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.RegistryOptimizerToolStripMenuItem.Text = CipherStrings.RegistryOptimizerItemText
        '
        'DefragToolStripMenuItem
        '
        Me.DefragToolStripMenuItem.Image = Resources2.Defrag16Image
        Me.DefragToolStripMenuItem.Name = CipherStrings.DefragItemName
        Me.DefragToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DefragToolStripMenuItem.Text = CipherStrings.DefragItemText
        Me.DefragToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = CipherStrings.Separator6Name
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(219, 6)
        '
        'RegEditToolStripMenuItem
        '
        Me.RegEditToolStripMenuItem.Image = Resources2.RegEdit16Image
        Me.RegEditToolStripMenuItem.Name = CipherStrings.RegEditItemName
        Me.RegEditToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.RegEditToolStripMenuItem.Text = CipherStrings.RegEditItemText
        '
        'DiskRepairToolStripMenuItem
        '
        Me.DiskRepairToolStripMenuItem.Image = Resources2.DiskRepair16Image
        Me.DiskRepairToolStripMenuItem.Name = CipherStrings.DiskRepairItemName
        Me.DiskRepairToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DiskRepairToolStripMenuItem.Text = CipherStrings.DiskRepairItemText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = CipherStrings.Separator2Name
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(166, 6)
        '
        'ControlsConfigurationToolStripMenuItem
        '
        Me.ControlsConfigurationToolStripMenuItem.Name = CipherStrings.ControlsConfigurationItemName
        Me.ControlsConfigurationToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ControlsConfigurationToolStripMenuItem.Text = CipherStrings.ControlsConfigurationItemText
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = CipherStrings.Separator10Name
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(166, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = CipherStrings.ExitItemName
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.ExitToolStripMenuItem1.Text = CipherStrings.ExitItemText
        '
        'DefragWorker
        '
        Me.DefragWorker.WorkerReportsProgress = True
        Me.DefragWorker.WorkerSupportsCancellation = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Resources2.Jalnemex6VertBrokenImage
        Me.PictureBox3.Location = New System.Drawing.Point(260, 101)
        Me.PictureBox3.Name = CipherStrings.PictureBox3Name
        Me.PictureBox3.Size = New System.Drawing.Size(10, 350)
        Me.PictureBox3.TabIndex = 57
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = CipherStrings.SaveFileDialogFilter
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = Resources2.ControlCenterTopImage
        Me.PictureBox9.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox9.Name = CipherStrings.PictureBox9Name
        Me.PictureBox9.Size = New System.Drawing.Size(718, 57)
        Me.PictureBox9.TabIndex = 97
        Me.PictureBox9.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox2.Image = Resources2.Jalnemex6Repair1Image
        Me.PictureBox2.Location = New System.Drawing.Point(12, 71)
        Me.PictureBox2.Name = CipherStrings.PictureBox2Name
        Me.PictureBox2.Size = New System.Drawing.Size(224, 141)
        Me.PictureBox2.TabIndex = 99
        Me.PictureBox2.TabStop = False
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.CheckEdit1BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.CheckEdit1SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(310, 140)
        Me.CheckEdit1.Name = CipherStrings.CheckEdit1Name
        Me.CheckEdit1.Properties.Caption = CipherStrings.CheckEdit1Caption
        Me.CheckEdit1.Size = New System.Drawing.Size(173, 18)
        Me.CheckEdit1.TabIndex = 104
        '
        'Picture_6
        '
        Me.Picture_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_6.Image = Resources2.ActiveX16Image
        Me.Picture_6.Location = New System.Drawing.Point(286, 141)
        Me.Picture_6.Name = CipherStrings.Picture6Name
        Me.Picture_6.Size = New System.Drawing.Size(16, 16)
        Me.Picture_6.TabIndex = 105
        Me.Picture_6.TabStop = False
        '
        'StepIcon5
        '
        Me.StepIcon5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon5.Image = Resources2.Uninstall16Image
        Me.StepIcon5.Location = New System.Drawing.Point(286, 166)
        Me.StepIcon5.Name = CipherStrings.StepIcon5Name
        Me.StepIcon5.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon5.TabIndex = 107
        Me.StepIcon5.TabStop = False
        '
        'StepCheck4
        '
        Me.StepCheck4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck4.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck4BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck4SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck4.EditValue = True
        Me.StepCheck4.Location = New System.Drawing.Point(310, 165)
        Me.StepCheck4.Name = CipherStrings.StepCheck4Name
        Me.StepCheck4.Properties.Caption = CipherStrings.StepCheck4Caption
        Me.StepCheck4.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck4.TabIndex = 106
        '
        'StepIcon4
        '
        Me.StepIcon4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon4.Image = Resources2.Shared16Image
        Me.StepIcon4.Location = New System.Drawing.Point(286, 191)
        Me.StepIcon4.Name = CipherStrings.StepIcon4Name
        Me.StepIcon4.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon4.TabIndex = 109
        Me.StepIcon4.TabStop = False
        '
        'StepCheck3
        '
        Me.StepCheck3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck3.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck3BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck3SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck3.EditValue = True
        Me.StepCheck3.Location = New System.Drawing.Point(310, 190)
        Me.StepCheck3.Name = CipherStrings.StepCheck3Name
        Me.StepCheck3.Properties.Caption = CipherStrings.StepCheck3Caption
        Me.StepCheck3.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck3.TabIndex = 108
        '
        'StepIcon3
        '
        Me.StepIcon3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon3.Image = Resources2.Shortcuts16Image
        Me.StepIcon3.Location = New System.Drawing.Point(286, 241)
        Me.StepIcon3.Name = CipherStrings.StepIcon3Name
        Me.StepIcon3.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon3.TabIndex = 111
        Me.StepIcon3.TabStop = False
        '
        'StepCheck2
        '
        Me.StepCheck2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck2.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck2BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck2SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck2.EditValue = True
        Me.StepCheck2.Location = New System.Drawing.Point(310, 240)
        Me.StepCheck2.Name = CipherStrings.StepCheck2Name
        Me.StepCheck2.Properties.Caption = CipherStrings.StepCheck2Caption
        Me.StepCheck2.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck2.TabIndex = 110
        '
        'StepIcon2
        '
        Me.StepIcon2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon2.Image = Resources2.SysExtension16Image
        Me.StepIcon2.Location = New System.Drawing.Point(286, 266)
        Me.StepIcon2.Name = CipherStrings.StepIcon2Name
        Me.StepIcon2.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon2.TabIndex = 113
        Me.StepIcon2.TabStop = False
        '
        'StepCheck6
        '
        Me.StepCheck6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck6.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck6BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck6SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck6.EditValue = True
        Me.StepCheck6.Location = New System.Drawing.Point(310, 265)
        Me.StepCheck6.Name = CipherStrings.StepCheck6Name
        Me.StepCheck6.Properties.Caption = CipherStrings.StepCheck6Caption
        Me.StepCheck6.Size = New System.Drawing.Size(215, 18)
        Me.StepCheck6.TabIndex = 112
        '
        'StepIcon1
        '
        Me.StepIcon1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon1.Image = Resources2.AppPath16Image
        Me.StepIcon1.Location = New System.Drawing.Point(286, 291)
        Me.StepIcon1.Name = CipherStrings.StepIcon1Name
        Me.StepIcon1.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon1.TabIndex = 115
        Me.StepIcon1.TabStop = False
        '
        'StepCheck1
        '
        Me.StepCheck1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck1.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck1BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck1SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck1.EditValue = True
        Me.StepCheck1.Location = New System.Drawing.Point(310, 290)
        Me.StepCheck1.Name = CipherStrings.StepCheck1Name
        Me.StepCheck1.Properties.Caption = CipherStrings.StepCheck1Caption
        Me.StepCheck1.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck1.TabIndex = 114
        '
        'Picture_8
        '
        Me.Picture_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_8.Image = Resources2.Help16Image
        Me.Picture_8.Location = New System.Drawing.Point(286, 341)
        Me.Picture_8.Name = CipherStrings.Picture8Name
        Me.Picture_8.Size = New System.Drawing.Size(16, 16)
        Me.Picture_8.TabIndex = 117
        Me.Picture_8.TabStop = False
        '
        'CheckEdit8
        '
        Me.CheckEdit8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckEdit8.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.CheckEdit8BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.CheckEdit8SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit8.EditValue = True
        Me.CheckEdit8.Location = New System.Drawing.Point(310, 340)
        Me.CheckEdit8.Name = CipherStrings.CheckEdit8Name
        Me.CheckEdit8.Properties.Caption = CipherStrings.CheckEdit8Caption
        Me.CheckEdit8.Size = New System.Drawing.Size(189, 18)
        Me.CheckEdit8.TabIndex = 116
        '
        'Picture_12
        '
        Me.Picture_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Picture_12.Image = Resources2.Deep16Image
        Me.Picture_12.Location = New System.Drawing.Point(286, 366)
        Me.Picture_12.Name = CipherStrings.Picture12Name
        Me.Picture_12.Size = New System.Drawing.Size(16, 16)
        Me.Picture_12.TabIndex = 119
        Me.Picture_12.TabStop = False
        '
        'CheckEdit7
        '
        Me.CheckEdit7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckEdit7.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.CheckEdit7BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.CheckEdit7SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit7.EditValue = True
        Me.CheckEdit7.Location = New System.Drawing.Point(310, 365)
        Me.CheckEdit7.Name = CipherStrings.CheckEdit7Name
        Me.CheckEdit7.Properties.Caption = CipherStrings.CheckEdit7Caption
        Me.CheckEdit7.Size = New System.Drawing.Size(189, 18)
        Me.CheckEdit7.TabIndex = 118
        '
        'StepIcon7
        '
        Me.StepIcon7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon7.Image = Resources2.Font16Image
        Me.StepIcon7.Location = New System.Drawing.Point(286, 316)
        Me.StepIcon7.Name = CipherStrings.StepIcon7Name
        Me.StepIcon7.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon7.TabIndex = 121
        Me.StepIcon7.TabStop = False
        '
        'StepCheck7
        '
        Me.StepCheck7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck7.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck7BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck7SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck7.EditValue = True
        Me.StepCheck7.Location = New System.Drawing.Point(310, 315)
        Me.StepCheck7.Name = CipherStrings.StepCheck7Name
        Me.StepCheck7.Properties.Caption = CipherStrings.StepCheck7Caption
        Me.StepCheck7.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck7.TabIndex = 120
        '
        'StepIcon6
        '
        Me.StepIcon6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepIcon6.Image = Resources2.FileType16Image
        Me.StepIcon6.Location = New System.Drawing.Point(286, 216)
        Me.StepIcon6.Name = CipherStrings.StepIcon6Name
        Me.StepIcon6.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon6.TabIndex = 125
        Me.StepIcon6.TabStop = False
        '
        'StepCheck5
        '
        Me.StepCheck5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StepCheck5.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.StepCheck5BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.StepCheck5SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StepCheck5.EditValue = True
        Me.StepCheck5.Location = New System.Drawing.Point(310, 215)
        Me.StepCheck5.Name = CipherStrings.StepCheck5Name
        Me.StepCheck5.Properties.Caption = CipherStrings.StepCheck5Caption
        Me.StepCheck5.Size = New System.Drawing.Size(189, 18)
        Me.StepCheck5.TabIndex = 124
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(543, 141)
        Me.ProgressBar1.Name = CipherStrings.ProgressBar1Name
        Me.ProgressBar1.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar1Format
        Me.ProgressBar1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar1.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar1Skin
        Me.ProgressBar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar1.Properties.ShowTitle = True
        Me.ProgressBar1.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar1.TabIndex = 126
        Me.ProgressBar1.Visible = False
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(543, 166)
        Me.ProgressBar10.Name = CipherStrings.ProgressBar10Name
        Me.ProgressBar10.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar10Format
        Me.ProgressBar10.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar10.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar10Skin
        Me.ProgressBar10.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar10.Properties.ShowTitle = True
        Me.ProgressBar10.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar10.TabIndex = 127
        Me.ProgressBar10.Visible = False
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(543, 216)
        Me.ProgressBar8.Name = CipherStrings.ProgressBar8Name
        Me.ProgressBar8.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar8Format
        Me.ProgressBar8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar8.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar8Skin
        Me.ProgressBar8.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar8.Properties.ShowTitle = True
        Me.ProgressBar8.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar8.TabIndex = 129
        Me.ProgressBar8.Visible = False
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(543, 192)
        Me.ProgressBar9.Name = CipherStrings.ProgressBar9Name
        Me.ProgressBar9.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar9Format
        Me.ProgressBar9.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar9.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar9Skin
        Me.ProgressBar9.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar9.Properties.ShowTitle = True
        Me.ProgressBar9.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar9.TabIndex = 128
        Me.ProgressBar9.Visible = False
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(543, 291)
        Me.ProgressBar5.Name = CipherStrings.ProgressBar5Name
        Me.ProgressBar5.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar5Format
        Me.ProgressBar5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar5.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar5Skin
        Me.ProgressBar5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar5.Properties.ShowTitle = True
        Me.ProgressBar5.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar5.TabIndex = 133
        Me.ProgressBar5.Visible = False
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(543, 266)
        Me.ProgressBar6.Name = CipherStrings.ProgressBar6Name
        Me.ProgressBar6.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar6Format
        Me.ProgressBar6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar6.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar6Skin
        Me.ProgressBar6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar6.Properties.ShowTitle = True
        Me.ProgressBar6.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar6.TabIndex = 132
        Me.ProgressBar6.Visible = False
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(543, 241)
        Me.ProgressBar7.Name = CipherStrings.ProgressBar7Name
        Me.ProgressBar7.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar7Format
        Me.ProgressBar7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar7.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar7Skin
        Me.ProgressBar7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar7.Properties.ShowTitle = True
        Me.ProgressBar7.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar7.TabIndex = 130
        Me.ProgressBar7.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(543, 366)
        Me.ProgressBar2.Name = CipherStrings.ProgressBar2Name
        Me.ProgressBar2.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar2Format
        Me.ProgressBar2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar2.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar2Skin
        Me.ProgressBar2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar2.Properties.ShowTitle = True
        Me.ProgressBar2.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar2.TabIndex = 136
        Me.ProgressBar2.Visible = False
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(543, 342)
        Me.ProgressBar3.Name = CipherStrings.ProgressBar3Name
        Me.ProgressBar3.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar3Format
        Me.ProgressBar3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar3.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar3Skin
        Me.ProgressBar3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar3.Properties.ShowTitle = True
        Me.ProgressBar3.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar3.TabIndex = 135
        Me.ProgressBar3.Visible = False
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(543, 316)
        Me.ProgressBar4.Name = CipherStrings.ProgressBar4Name
        Me.ProgressBar4.Properties.DisplayFormat.FormatString = CipherStrings.ProgressBar4Format
        Me.ProgressBar4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ProgressBar4.Properties.LookAndFeel.SkinName = CipherStrings.ProgressBar4Skin
        Me.ProgressBar4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar4.Properties.ShowTitle = True
        Me.ProgressBar4.Size = New System.Drawing.Size(142, 16)
        Me.ProgressBar4.TabIndex = 134
        Me.ProgressBar4.Visible = False
        '
        'StepCheck9
        '
        Me.StepCheck9.EditValue = True
        Me.StepCheck9.Location = New System.Drawing.Point(310, 99)
        Me.StepCheck9.Name = CipherStrings.StepCheck9Name
        Me.StepCheck9.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.StepCheck9.Properties.Appearance.Options.UseForeColor = True
        Me.StepCheck9.Properties.Caption = CipherStrings.StepCheck9Caption
        Me.StepCheck9.Size = New System.Drawing.Size(123, 18)
        Me.StepCheck9.TabIndex = 137
        '
        'StepCheck8
        '
        Me.StepCheck8.Location = New System.Drawing.Point(439, 99)
        Me.StepCheck8.Name = CipherStrings.StepCheck8Name
        Me.StepCheck8.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.StepCheck8.Properties.Appearance.Options.UseForeColor = True
        Me.StepCheck8.Properties.Caption = CipherStrings.StepCheck8Caption
        Me.StepCheck8.Size = New System.Drawing.Size(76, 18)
        Me.StepCheck8.TabIndex = 138
        '
        'StepIcon8
        '
        Me.StepIcon8.Image = Resources2.Jalnemex6HorizBrokenImage
        Me.StepIcon8.Location = New System.Drawing.Point(674, 417)
        Me.StepIcon8.Name = CipherStrings.StepIcon8Name
        Me.StepIcon8.Size = New System.Drawing.Size(33, 10)
        Me.StepIcon8.TabIndex = 139
        Me.StepIcon8.TabStop = False
        Me.StepIcon8.Visible = False
        '
        'DetailsLink
        '
        Me.DetailsLink.AutoSize = True
        Me.DetailsLink.Font = New System.Drawing.Font(CipherStrings.DetailsLinkFont, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsLink.ForeColor = System.Drawing.Color.SteelBlue
        Me.DetailsLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DetailsLink.LinkColor = System.Drawing.Color.SteelBlue
        Me.DetailsLink.Location = New System.Drawing.Point(644, 45)
        Me.DetailsLink.Name = CipherStrings.DetailsLinkName
        Me.DetailsLink.Size = New System.Drawing.Size(51, 14)
        Me.DetailsLink.TabIndex = 141
        Me.DetailsLink.TabStop = True
        Me.DetailsLink.Text = CipherStrings.DetailsLinkText
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.ForeColor = System.Drawing.Color.Gray
        Me.StatusLabel.Location = New System.Drawing.Point(293, 453)
        Me.StatusLabel.Name = CipherStrings.StatusLabelName
        Me.StatusLabel.Size = New System.Drawing.Size(57, 13)
        Me.StatusLabel.TabIndex = 142
        Me.StatusLabel.Text = CipherStrings.StatusLabelText
        '
        'StepIcon9
        '
        Me.StepIcon9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StepIcon9.Image = Resources2.RightArrowBlue16Image
        Me.StepIcon9.Location = New System.Drawing.Point(356, 451)
        Me.StepIcon9.Name = CipherStrings.StepIcon9Name
        Me.StepIcon9.Size = New System.Drawing.Size(16, 16)
        Me.StepIcon9.TabIndex = 143
        Me.StepIcon9.TabStop = False
        '
        'BarsMain
        '
        Me.BarsMain.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.MainMenu, Me.StatusToolbar})
        Me.BarsMain.DockControls.Add(Me.BarDockControl1)
        Me.BarsMain.DockControls.Add(Me.BarDockControl2)
        Me.BarsMain.DockControls.Add(Me.BarDockControl3)
        Me.BarsMain.DockControls.Add(Me.BarDockControl4)
        Me.BarsMain.Form = Me
        Me.BarsMain.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarSubItem2, Me.BarSubItem11, Me.BarSubItem3, Me.ItemExit, Me.ItemAbout, Me.BarButtonItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem4, Me.BarButtonItem8, Me.BarButtonItem5, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem13, Me.BarButtonItem3, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarCheckItem1, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem12, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem16, Me.BarButtonItem2, Me.BarEdit1, Me.BarStaticItem1, Me.BarButtonItem9, Me.BarButtonItemH1})
        Me.BarsMain.MainMenu = Me.MainMenu
        Me.BarsMain.MaxItemId = 39
        Me.BarsMain.StatusBar = Me.StatusToolbar
        '
        'MainMenu
        '
        Me.MainMenu.BarName = CipherStrings.MainMenuBarName
        Me.MainMenu.DockCol = 0
        Me.MainMenu.DockRow = 0
        Me.MainMenu.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainMenu.FloatLocation = New System.Drawing.Point(81, 165)
        Me.MainMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.None, False, Me.BarSubItem11, False), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemH1)})
        Me.MainMenu.OptionsBar.AllowQuickCustomization = False
        Me.MainMenu.OptionsBar.DrawDragBorder = False
        Me.MainMenu.OptionsBar.UseWholeRow = True
        Me.MainMenu.Text = CipherStrings.MainMenuText
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = CipherStrings.BarSubItem1Caption
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ItemExit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ItemAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1, True)})
        Me.BarSubItem1.Name = CipherStrings.BarSubItem1Name
        '
        'ItemExit
        '
        Me.ItemExit.Caption = CipherStrings.ItemExitCaption
        Me.ItemExit.Glyph = Resources2.DiskRepair16Image
        Me.ItemExit.Id = 6
        Me.ItemExit.Name = CipherStrings.ItemExitName
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = CipherStrings.BarButtonItem2Caption
        Me.BarButtonItem2.Glyph = Resources2.LayerSpyImage
        Me.BarButtonItem2.Id = 33
        Me.BarButtonItem2.Name = CipherStrings.BarButtonItem2Name
        '
        'ItemAbout
        '
        Me.ItemAbout.Caption = CipherStrings.ItemAboutCaption
        Me.ItemAbout.Glyph = Resources2.KeyringManagerImage
        Me.ItemAbout.Id = 7
        Me.ItemAbout.Name = CipherStrings.ItemAboutName
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = CipherStrings.BarButtonItem1Caption
        Me.BarButtonItem1.Glyph = Resources2.Close16Image
        Me.BarButtonItem1.Id = 8
        Me.BarButtonItem1.Name = CipherStrings.BarButtonItem1Name
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = CipherStrings.BarSubItem2Caption
        Me.BarSubItem2.Id = 2
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11)})
        Me.BarSubItem2.Name = CipherStrings.BarSubItem2Name
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = CipherStrings.BarButtonItem4Caption
        Me.BarButtonItem4.Glyph = Resources2.Jalnemex6Image16
        Me.BarButtonItem4.Id = 11
        Me.BarButtonItem4.Name = CipherStrings.BarButtonItem4Name
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = CipherStrings.BarButtonItem6Caption
        Me.BarButtonItem6.Glyph = Resources2.OneClick16Image
        Me.BarButtonItem6.Id = 9
        Me.BarButtonItem6.Name = CipherStrings.BarButtonItem6Name
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = CipherStrings.BarButtonItem5Caption
        Me.BarButtonItem5.Enabled = False
        Me.BarButtonItem5.Glyph = Resources2.WinRepair16Image
        Me.BarButtonItem5.Id = 13
        Me.BarButtonItem5.Name = CipherStrings.BarButtonItem5Name
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = CipherStrings.BarButtonItem7Caption
        Me.BarButtonItem7.Glyph = Resources2.RegOpt16Image
        Me.BarButtonItem7.Id = 10
        Me.BarButtonItem7.Name = CipherStrings.BarButtonItem7Name
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = CipherStrings.BarButtonItem8Caption
        Me.BarButtonItem8.Glyph = Resources2.Defrag16Image
        Me.BarButtonItem8.Id = 12
        Me.BarButtonItem8.Name = CipherStrings.BarButtonItem8Name
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = CipherStrings.BarButtonItem9Caption
        Me.BarButtonItem9.Glyph = Resources2.StartupMgr16Image
        Me.BarButtonItem9.Id = 37
        Me.BarButtonItem9.Name = CipherStrings.BarButtonItem9Name
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = CipherStrings.BarButtonItem10Caption
        Me.BarButtonItem10.Glyph = Resources2.RegEdit16Image
        Me.BarButtonItem10.Id = 14
        Me.BarButtonItem10.Name = CipherStrings.BarButtonItem10Name
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = CipherStrings.BarButtonItem11Caption
        Me.BarButtonItem11.Glyph = Resources2.DiskRepair16Image
        Me.BarButtonItem11.Id = 15
        Me.BarButtonItem11.Name = CipherStrings.BarButtonItem11Name
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = CipherStrings.BarSubItem11Caption
        Me.BarSubItem11.Id = 3
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarCheckItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem16, True)})
        Me.BarSubItem11.Name = CipherStrings.BarSubItem11Name
        Me.BarSubItem11.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = CipherStrings.BarCheckItem1Caption
        Me.BarCheckItem1.Checked = Global.jalnemex5_regrepair.My.MySettings.Default.bar_main_settings_ontop
        Me.BarCheckItem1.Id = 21
        Me.BarCheckItem1.Name = CipherStrings.BarCheckItem1Name
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = CipherStrings.BarButtonItem16Caption
        Me.BarButtonItem16.Id = 31
        Me.BarButtonItem16.Name = CipherStrings.BarButtonItem16Name
        Me.BarButtonItem16.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = CipherStrings.BarSubItem3Caption
        Me.BarSubItem3.Id = 4
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem18, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem19), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem20, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem21), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem22, True)})
        Me.BarSubItem3.Name = CipherStrings.BarSubItem3Name
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = CipherStrings.BarButtonItem17Caption
        Me.BarButtonItem17.Glyph = Resources2.HelpRound16Image
        Me.BarButtonItem17.Id = 24
        Me.BarButtonItem17.Name = CipherStrings.BarButtonItem17Name
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = CipherStrings.BarButtonItem18Caption
        Me.BarButtonItem18.Glyph = Resources2.KeyringManagerImage
        Me.BarButtonItem18.Id = 25
        Me.BarButtonItem18.Name = CipherStrings.BarButtonItem18Name
        Me.BarButtonItem18.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = CipherStrings.BarButtonItem19Caption
        Me.BarButtonItem19.Id = 26
        Me.BarButtonItem19.Name = CipherStrings.BarButtonItem19Name
        Me.BarButtonItem19.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = CipherStrings.BarButtonItem20Caption
        Me.BarButtonItem20.Id = 27
        Me.BarButtonItem20.Name = CipherStrings.BarButtonItem20Name
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = CipherStrings.BarButtonItem12Caption
        Me.BarButtonItem12.Id = 28
        Me.BarButtonItem12.Name = CipherStrings.BarButtonItem12Name
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = CipherStrings.BarButtonItem21Caption
        Me.BarButtonItem21.Id = 29
        Me.BarButtonItem21.Name = CipherStrings.BarButtonItem21Name
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = CipherStrings.BarButtonItem22Caption
        Me.BarButtonItem22.Glyph = Resources2.Jalnemex6Image16
        Me.BarButtonItem22.Id = 30
        Me.BarButtonItem22.Name = CipherStrings.BarButtonItem22Name
        '
        'BarButtonItemH1
        '
        Me.BarButtonItemH1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItemH1.Caption = CipherStrings.BarButtonItemH1Caption
        Me.BarButtonItemH1.Id = 38
        Me.BarButtonItemH1.Name = CipherStrings.BarButtonItemH1Name
        '
        'StatusToolbar
        '
        Me.StatusToolbar.BarName = CipherStrings.StatusToolbarBarName
        Me.StatusToolbar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusToolbar.DockCol = 0
        Me.StatusToolbar.DockRow = 0
        Me.StatusToolbar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusToolbar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarEdit1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1)})
        Me.StatusToolbar.OptionsBar.AllowQuickCustomization = False
        Me.StatusToolbar.OptionsBar.DrawDragBorder = False
        Me.StatusToolbar.OptionsBar.UseWholeRow = True
        Me.StatusToolbar.Text = CipherStrings.StatusToolbarText
        '
        'BarEdit1
        '
        Me.BarEdit1.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarEdit1.Caption = CipherStrings.BarEdit1Caption
        Me.BarEdit1.Id = 34
        Me.BarEdit1.Name = CipherStrings.BarEdit1Name
        Me.BarEdit1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarEdit1.Width = 32
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BarStaticItem1.Id = 36
        Me.BarStaticItem1.Name = CipherStrings.BarStaticItem1Name
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = CipherStrings.BarButtonItem13Caption
        Me.BarButtonItem13.Id = 16
        Me.BarButtonItem13.Name = CipherStrings.BarButtonItem13Name
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = CipherStrings.BarButtonItem3Caption
        Me.BarButtonItem3.Id = 17
        Me.BarButtonItem3.Name = CipherStrings.BarButtonItem3Name
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = CipherStrings.BarButtonItem14Caption
        Me.BarButtonItem14.Id = 18
        Me.BarButtonItem14.Name = CipherStrings.BarButtonItem14Name
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = CipherStrings.BarButtonItem15Caption
        Me.BarButtonItem15.Id = 19
        Me.BarButtonItem15.Name = CipherStrings.BarButtonItem15Name
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font(CipherStrings.LinkLabel12Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel12.Location = New System.Drawing.Point(26, 243)
        Me.LinkLabel12.Name = CipherStrings.LinkLabel12Name
        Me.LinkLabel12.Size = New System.Drawing.Size(127, 14)
        Me.LinkLabel12.TabIndex = 144
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = CipherStrings.LinkLabel12Text
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font(CipherStrings.LinkLabel11Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel11.Location = New System.Drawing.Point(26, 280)
        Me.LinkLabel11.Name = CipherStrings.LinkLabel11Name
        Me.LinkLabel11.Size = New System.Drawing.Size(115, 14)
        Me.LinkLabel11.TabIndex = 146
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = CipherStrings.LinkLabel11Text
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font(CipherStrings.LinkLabel3Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel3.Location = New System.Drawing.Point(540, 141)
        Me.LinkLabel3.Name = CipherStrings.LinkLabel3Name
        Me.LinkLabel3.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel3.TabIndex = 147
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = CipherStrings.LinkLabel3Text
        Me.LinkLabel3.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font(CipherStrings.LinkLabel2Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel2.Location = New System.Drawing.Point(540, 166)
        Me.LinkLabel2.Name = CipherStrings.LinkLabel2Name
        Me.LinkLabel2.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel2.TabIndex = 148
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = CipherStrings.LinkLabel2Text
        Me.LinkLabel2.Visible = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font(CipherStrings.LinkLabel6Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel6.Location = New System.Drawing.Point(540, 191)
        Me.LinkLabel6.Name = CipherStrings.LinkLabel6Name
        Me.LinkLabel6.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel6.TabIndex = 149
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = CipherStrings.LinkLabel6Text
        Me.LinkLabel6.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font(CipherStrings.LinkLabel5Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel5.Location = New System.Drawing.Point(540, 216)
        Me.LinkLabel5.Name = CipherStrings.LinkLabel5Name
        Me.LinkLabel5.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel5.TabIndex = 150
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = CipherStrings.LinkLabel5Text
        Me.LinkLabel5.Visible = False
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font(CipherStrings.LinkLabel7Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel7.Location = New System.Drawing.Point(540, 241)
        Me.LinkLabel7.Name = CipherStrings.LinkLabel7Name
        Me.LinkLabel7.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel7.TabIndex = 151
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = CipherStrings.LinkLabel7Text
        Me.LinkLabel7.Visible = False
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font(CipherStrings.LinkLabel8Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel8.Location = New System.Drawing.Point(540, 266)
        Me.LinkLabel8.Name = CipherStrings.LinkLabel8Name
        Me.LinkLabel8.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel8.TabIndex = 153
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = CipherStrings.LinkLabel8Text
        Me.LinkLabel8.Visible = False
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font(CipherStrings.LinkLabel9Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel9.Location = New System.Drawing.Point(540, 291)
        Me.LinkLabel9.Name = CipherStrings.LinkLabel9Name
        Me.LinkLabel9.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel9.TabIndex = 154
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = CipherStrings.LinkLabel9Text
        Me.LinkLabel9.Visible = False
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font(CipherStrings.LinkLabel10Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel10.Location = New System.Drawing.Point(540, 316)
        Me.LinkLabel10.Name = CipherStrings.LinkLabel10Name
        Me.LinkLabel10.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel10.TabIndex = 155
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = CipherStrings.LinkLabel10Text
        Me.LinkLabel10.Visible = False
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Font = New System.Drawing.Font(CipherStrings.LinkLabel14Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel14.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel14.Location = New System.Drawing.Point(540, 341)
        Me.LinkLabel14.Name = CipherStrings.LinkLabel14Name
        Me.LinkLabel14.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel14.TabIndex = 156
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = CipherStrings.LinkLabel14Text
        Me.LinkLabel14.Visible = False
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font(CipherStrings.LinkLabel15Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.ForeColor = System.Drawing.Color.Chocolate
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel15.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel15.Location = New System.Drawing.Point(540, 366)
        Me.LinkLabel15.Name = CipherStrings.LinkLabel15Name
        Me.LinkLabel15.Size = New System.Drawing.Size(38, 14)
        Me.LinkLabel15.TabIndex = 157
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = CipherStrings.LinkLabel15Text
        Me.LinkLabel15.Visible = False
        '
        'CheckEdit20
        '
        Me.CheckEdit20.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.CheckEdit20BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.CheckEdit20SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit20.Location = New System.Drawing.Point(27, 352)
        Me.CheckEdit20.Name = CipherStrings.CheckEdit20Name
        Me.CheckEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.CheckEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit20.Properties.Caption = CipherStrings.CheckEdit20Caption
        Me.CheckEdit20.Size = New System.Drawing.Size(157, 18)
        Me.CheckEdit20.TabIndex = 158
        '
        'CheckEdit1001
        '
        Me.CheckEdit1001.DataBindings.Add(New System.Windows.Forms.Binding(CipherStrings.CheckEdit1001BindingProperty, Global.jalnemex5_regrepair.My.MySettings.Default, CipherStrings.CheckEdit1001SettingName, True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckEdit1001.Location = New System.Drawing.Point(27, 319)
        Me.CheckEdit1001.Name = CipherStrings.CheckEdit1001Name
        Me.CheckEdit1001.Properties.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.CheckEdit1001.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1001.Properties.Caption = CipherStrings.CheckEdit1001Caption
        Me.CheckEdit1001.Size = New System.Drawing.Size(157, 18)
        Me.CheckEdit1001.TabIndex = 159
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5000
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(514, 429)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = CipherStrings.WebBrowser1Name
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(54, 50)
        Me.WebBrowser1.TabIndex = 162
        Me.WebBrowser1.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(8, 468)
        Me.LabelControl1.Name = CipherStrings.LabelControl1Name
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 163
        Me.LabelControl1.Text = CipherStrings.LabelControl1Text
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(39, 418)
        Me.LabelControl2.Name = CipherStrings.LabelControl2Name
        Me.LabelControl2.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl2.TabIndex = 180
        Me.LabelControl2.Text = CipherStrings.LabelControl2Text
        Me.LabelControl2.Visible = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font(CipherStrings.LinkLabel4Font, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Green
        Me.LinkLabel4.Location = New System.Drawing.Point(26, 402)
        Me.LinkLabel4.Name = CipherStrings.LinkLabel4Name
        Me.LinkLabel4.Size = New System.Drawing.Size(80, 14)
        Me.LinkLabel4.TabIndex = 179
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = CipherStrings.LinkLabel4Text
        Me.LinkLabel4.Visible = False
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.WebsiteLink.LinkColor = System.Drawing.Color.Gray
        Me.WebsiteLink.Location = New System.Drawing.Point(150, 468)
        Me.WebsiteLink.Name = CipherStrings.WebsiteLinkName
        Me.WebsiteLink.Size = New System.Drawing.Size(120, 13)
        Me.WebsiteLink.TabIndex = 183
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = CipherStrings.WebsiteLinkText
        Me.WebsiteLink.Visible = False
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(707, 512)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.CheckEdit1001)
        Me.Controls.Add(Me.CheckEdit20)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.LinkLabel14)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.StepIcon9)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.StepIcon8)
        Me.Controls.Add(Me.DetailsLink)
        Me.Controls.Add(Me.StepCheck8)
        Me.Controls.Add(Me.StepCheck9)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar3)
        Me.Controls.Add(Me.ProgressBar4)
        Me.Controls.Add(Me.ProgressBar5)
        Me.Controls.Add(Me.ProgressBar6)
        Me.Controls.Add(Me.ProgressBar7)
        Me.Controls.Add(Me.ProgressBar8)
        Me.Controls.Add(Me.ProgressBar9)
        Me.Controls.Add(Me.ProgressBar10)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StepIcon6)
        Me.Controls.Add(Me.StepCheck5)
        Me.Controls.Add(Me.StepIcon7)
        Me.Controls.Add(Me.StepCheck7)
        Me.Controls.Add(Me.Picture_12)
        Me.Controls.Add(Me.CheckEdit7)
        Me.Controls.Add(Me.Picture_8)
        Me.Controls.Add(Me.CheckEdit8)
        Me.Controls.Add(Me.StepIcon1)
        Me.Controls.Add(Me.StepCheck1)
        Me.Controls.Add(Me.StepIcon2)
        Me.Controls.Add(Me.StepCheck6)
        Me.Controls.Add(Me.StepIcon3)
        Me.Controls.Add(Me.StepCheck2)
        Me.Controls.Add(Me.StepIcon4)
        Me.Controls.Add(Me.StepCheck3)
        Me.Controls.Add(Me.StepIcon5)
        Me.Controls.Add(Me.StepCheck4)
        Me.Controls.Add(Me.Picture_6)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = CipherStrings.FormName
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = CipherStrings.FormText
        Me.TrayIconMenu.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepCheck8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StepIcon9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarsMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1001.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
