Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.tp_Security = New DevExpress.XtraEditors.PanelControl
        Me.lnk_Security_Information = New System.Windows.Forms.LinkLabel
        Me.cp_Security_Description = New System.Windows.Forms.Label
        Me.lnk_Security_LaunchModule = New System.Windows.Forms.LinkLabel
        Me.img_Security = New System.Windows.Forms.PictureBox
        Me.img_Security_Background = New System.Windows.Forms.PictureBox
        Me.lnk_Menu_Data_DevelopmentNotes = New System.Windows.Forms.LinkLabel
        Me.lb_Menu_Data_Credits = New DevExpress.XtraEditors.LabelControl
        Me.lnk_RegistryMonitor = New System.Windows.Forms.LinkLabel
        Me.pic_External_Header_Background = New System.Windows.Forms.PictureBox
        Me.lnk_MacAddresses = New System.Windows.Forms.LinkLabel
        Me.lnk_RegionalSettings = New System.Windows.Forms.LinkLabel
        Me.cp_Menu_External_Information = New DevExpress.XtraEditors.LabelControl
        Me.tp_Features = New DevExpress.XtraEditors.PanelControl
        Me.cp_Menu_Features_Description = New System.Windows.Forms.Label
        Me.lnk_Menu_Features_LaunchModule = New System.Windows.Forms.LinkLabel
        Me.img_Menu_Features = New System.Windows.Forms.PictureBox
        Me.tp_Network = New DevExpress.XtraEditors.PanelControl
        Me.cp_Network_Description = New System.Windows.Forms.Label
        Me.lnk_Network_LaunchModule = New System.Windows.Forms.LinkLabel
        Me.img_Network = New System.Windows.Forms.PictureBox
        Me.img_Network_Background = New System.Windows.Forms.PictureBox
        Me.tp_Keyboard = New DevExpress.XtraEditors.PanelControl
        Me.cp_Keyboard_Description = New System.Windows.Forms.Label
        Me.lnk_Keyboard_LaunchModule = New System.Windows.Forms.LinkLabel
        Me.img_Keyboard = New System.Windows.Forms.PictureBox
        Me.bm_Main = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar_Main = New DevExpress.XtraBars.Bar
        Me.m_File = New DevExpress.XtraBars.BarSubItem
        Me.s_File_OpenRegistry = New DevExpress.XtraBars.BarButtonItem
        Me.s_File_Remote = New DevExpress.XtraBars.BarButtonItem
        Me.s_File_VersionInfo = New DevExpress.XtraBars.BarButtonItem
        Me.s_File_Exit = New DevExpress.XtraBars.BarButtonItem
        Me.m_Edit = New DevExpress.XtraBars.BarSubItem
        Me.s_Edit_Undo = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Cut = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Copy = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Paste = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Delete = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Select_All = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Invert_Selection = New DevExpress.XtraBars.BarButtonItem
        Me.s_Edit_Refresh = New DevExpress.XtraBars.BarButtonItem
        Me.m_Options = New DevExpress.XtraBars.BarSubItem
        Me.s_Options_Snap_to_Screenedges = New DevExpress.XtraBars.BarCheckItem
        Me.s_Options_Always_on_Top = New DevExpress.XtraBars.BarCheckItem
        Me.s_Options_Start_with_Windows = New DevExpress.XtraBars.BarCheckItem
        Me.s_Options_Hide_Taskbar_when_Minimized = New DevExpress.XtraBars.BarCheckItem
        Me.s_Options_Show_All_Tabs = New DevExpress.XtraBars.BarButtonItem
        Me.m_Manage = New DevExpress.XtraBars.BarSubItem
        Me.s_Manage_Features = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Windows_Keys_Blocker = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Drag_n_Close_Windows_Blocker = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Display_Blanker = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Registry_Editor = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Date_and_Time = New DevExpress.XtraBars.BarButtonItem
        Me.s_Manage_Network = New DevExpress.XtraBars.BarButtonItem
        Me.Bar_Status = New DevExpress.XtraBars.Bar
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl
        Me.bi_Edit_Regional_Settings = New DevExpress.XtraBars.BarButtonItem
        Me.bi_Edit_Network_Identities = New DevExpress.XtraBars.BarButtonItem
        Me.bi_Edit_Keyboard_Layouts = New DevExpress.XtraBars.BarButtonItem
        Me.bi_Edit_MAC_Addresses = New DevExpress.XtraBars.BarButtonItem
        Me.s_Options_Start_Minimized = New DevExpress.XtraBars.BarCheckItem
        Me.dlf_Main = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ni_Main_TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.cm_TrayIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.s_TrayIcon_Configuration = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Configuration_OpenRegistryFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Features = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Features_Enable_Disable_Features = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Manage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Edit_Regional_Settings = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Network_Identities = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Edit_Keyboard_Layouts = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Startup_Programs = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Undo = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Cut = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Edit_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Paste = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Select_All = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Edit_Invert_Selection = New System.Windows.Forms.ToolStripMenuItem
        Me.s_TrayIcon_Edit_Refresh = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Options = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.s_TrayIcon_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.bi_Manage_Startup_Programs = New DevExpress.XtraBars.BarButtonItem
        Me.lnk_Control_Center_Edit_Windows_Updates_Information = New System.Windows.Forms.LinkLabel
        Me.pic_External_Content_Background = New System.Windows.Forms.Panel
        Me.pic_Menu_External_Content_Background = New System.Windows.Forms.PictureBox
        Me.m_ToolTipController = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lnk_MenuData_Credits_Translations = New System.Windows.Forms.LinkLabel
        Me.tp_Security.BeginInit()
        Me.tp_Security.SuspendLayout()
        CType(Me.img_Security, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_Security_Background, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_External_Header_Background, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_Features.BeginInit()
        Me.tp_Features.SuspendLayout()
        CType(Me.img_Menu_Features, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_Network.BeginInit()
        Me.tp_Network.SuspendLayout()
        CType(Me.img_Network, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_Network_Background, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tp_Keyboard.BeginInit()
        Me.tp_Keyboard.SuspendLayout()
        CType(Me.img_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bm_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_TrayIcon.SuspendLayout()
        Me.pic_External_Content_Background.SuspendLayout()
        CType(Me.pic_Menu_External_Content_Background, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tp_Security
        '
        Me.tp_Security.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.tp_Security.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tp_Security.Appearance.Options.UseBackColor = True
        Me.tp_Security.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tp_Security.Controls.Add(Me.lnk_Security_Information)
        Me.tp_Security.Controls.Add(Me.cp_Security_Description)
        Me.tp_Security.Controls.Add(Me.lnk_Security_LaunchModule)
        Me.tp_Security.Controls.Add(Me.img_Security)
        Me.tp_Security.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp_Security.Location = New System.Drawing.Point(284, 99)
        Me.tp_Security.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tp_Security.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tp_Security.Name = "tp_Security"
        Me.tp_Security.Size = New System.Drawing.Size(410, 80)
        Me.m_ToolTipController.SetSuperTip(Me.tp_Security, Nothing)
        Me.tp_Security.TabIndex = 106
        '
        'lnk_Security_Information
        '
        Me.lnk_Security_Information.AutoSize = True
        Me.lnk_Security_Information.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Security_Information.LinkColor = System.Drawing.Color.DarkGreen
        Me.lnk_Security_Information.Location = New System.Drawing.Point(85, 60)
        Me.lnk_Security_Information.Name = "lnk_Security_Information"
        Me.lnk_Security_Information.Size = New System.Drawing.Size(162, 13)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Security_Information, Nothing)
        Me.lnk_Security_Information.TabIndex = 115
        Me.lnk_Security_Information.TabStop = True
        Me.lnk_Security_Information.Text = "More about Security feature..."
        '
        'cp_Security_Description
        '
        Me.cp_Security_Description.AutoSize = True
        Me.cp_Security_Description.ForeColor = System.Drawing.Color.Gray
        Me.cp_Security_Description.Location = New System.Drawing.Point(85, 42)
        Me.cp_Security_Description.Name = "cp_Security_Description"
        Me.cp_Security_Description.Size = New System.Drawing.Size(303, 13)
        Me.m_ToolTipController.SetSuperTip(Me.cp_Security_Description, Nothing)
        Me.cp_Security_Description.TabIndex = 80
        Me.cp_Security_Description.Text = "With Windows keys blocker, self-startup management and system keys disabling fun" & _
            "ctions."
        '
        'lnk_Security_LaunchModule
        '
        Me.lnk_Security_LaunchModule.AutoSize = True
        Me.lnk_Security_LaunchModule.BackColor = System.Drawing.Color.Transparent
        Me.lnk_Security_LaunchModule.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Security_LaunchModule.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Security_LaunchModule.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_Security_LaunchModule.Location = New System.Drawing.Point(76, 17)
        Me.lnk_Security_LaunchModule.Name = "lnk_Security_LaunchModule"
        Me.lnk_Security_LaunchModule.Size = New System.Drawing.Size(180, 18)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Security_LaunchModule, Nothing)
        Me.lnk_Security_LaunchModule.TabIndex = 53
        Me.lnk_Security_LaunchModule.TabStop = True
        Me.lnk_Security_LaunchModule.Text = "Launch Security Module"
        '
        'img_Security
        '
        Me.img_Security.BackColor = System.Drawing.Color.Transparent
        Me.img_Security.Image = ImageResources.SecurityIcon
        Me.img_Security.Location = New System.Drawing.Point(5, 8)
        Me.img_Security.Name = "img_Security"
        Me.img_Security.Size = New System.Drawing.Size(65, 65)
        Me.m_ToolTipController.SetSuperTip(Me.img_Security, Nothing)
        Me.img_Security.TabIndex = 6
        Me.img_Security.TabStop = False
        '
        'img_Security_Background
        '
        Me.img_Security_Background.Cursor = System.Windows.Forms.Cursors.Hand
        Me.img_Security_Background.Image = ImageResources.SecurityBackground
        Me.img_Security_Background.Location = New System.Drawing.Point(0, 25)
        Me.img_Security_Background.Name = "img_Security_Background"
        Me.img_Security_Background.Size = New System.Drawing.Size(718, 57)
        Me.m_ToolTipController.SetSuperTip(Me.img_Security_Background, Nothing)
        Me.img_Security_Background.TabIndex = 96
        Me.img_Security_Background.TabStop = False
        '
        'lnk_Menu_Data_DevelopmentNotes
        '
        Me.lnk_Menu_Data_DevelopmentNotes.AutoSize = True
        Me.lnk_Menu_Data_DevelopmentNotes.BackColor = System.Drawing.Color.Transparent
        Me.lnk_Menu_Data_DevelopmentNotes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Menu_Data_DevelopmentNotes.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Menu_Data_DevelopmentNotes.LinkColor = System.Drawing.Color.Green
        Me.lnk_Menu_Data_DevelopmentNotes.Location = New System.Drawing.Point(28, 335)
        Me.lnk_Menu_Data_DevelopmentNotes.Name = "lnk_Menu_Data_DevelopmentNotes"
        Me.lnk_Menu_Data_DevelopmentNotes.Size = New System.Drawing.Size(80, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Menu_Data_DevelopmentNotes, Nothing)
        Me.lnk_Menu_Data_DevelopmentNotes.TabIndex = 104
        Me.lnk_Menu_Data_DevelopmentNotes.TabStop = True
        Me.lnk_Menu_Data_DevelopmentNotes.Text = "Bug-Report"
        Me.lnk_Menu_Data_DevelopmentNotes.Visible = False
        '
        'lb_Menu_Data_Credits
        '
        Me.lb_Menu_Data_Credits.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lb_Menu_Data_Credits.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lb_Menu_Data_Credits.Appearance.Options.UseBackColor = True
        Me.lb_Menu_Data_Credits.Appearance.Options.UseForeColor = True
        Me.lb_Menu_Data_Credits.Location = New System.Drawing.Point(36, 352)
        Me.lb_Menu_Data_Credits.Name = "lb_Menu_Data_Credits"
        Me.lb_Menu_Data_Credits.Size = New System.Drawing.Size(89, 13)
        Me.lb_Menu_Data_Credits.TabIndex = 105
        Me.lb_Menu_Data_Credits.Text = "Thanks to :"
        Me.lb_Menu_Data_Credits.Visible = False
        '
        'lnk_RegistryMonitor
        '
        Me.lnk_RegistryMonitor.AutoSize = True
        Me.lnk_RegistryMonitor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_RegistryMonitor.ForeColor = System.Drawing.Color.DarkGreen
        Me.lnk_RegistryMonitor.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_RegistryMonitor.LinkColor = System.Drawing.Color.Green
        Me.lnk_RegistryMonitor.Location = New System.Drawing.Point(28, 207)
        Me.lnk_RegistryMonitor.Name = "lnk_RegistryMonitor"
        Me.lnk_RegistryMonitor.Size = New System.Drawing.Size(105, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_RegistryMonitor, Nothing)
        Me.lnk_RegistryMonitor.TabIndex = 102
        Me.lnk_RegistryMonitor.TabStop = True
        Me.lnk_RegistryMonitor.Text = "Registry Monitor"
        '
        'pic_External_Header_Background
        '
        Me.pic_External_Header_Background.Image = ImageResources.SeparatorVertical
        Me.pic_External_Header_Background.Location = New System.Drawing.Point(262, 114)
        Me.pic_External_Header_Background.Name = "pic_External_Header_Background"
        Me.pic_External_Header_Background.Size = New System.Drawing.Size(10, 330)
        Me.m_ToolTipController.SetSuperTip(Me.pic_External_Header_Background, Nothing)
        Me.pic_External_Header_Background.TabIndex = 94
        Me.pic_External_Header_Background.TabStop = False
        Me.pic_External_Header_Background.Visible = False
        '
        'lnk_MacAddresses
        '
        Me.lnk_MacAddresses.AutoSize = True
        Me.lnk_MacAddresses.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_MacAddresses.ForeColor = System.Drawing.Color.DarkGreen
        Me.lnk_MacAddresses.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_MacAddresses.LinkColor = System.Drawing.Color.Green
        Me.lnk_MacAddresses.Location = New System.Drawing.Point(28, 171)
        Me.lnk_MacAddresses.Name = "lnk_MacAddresses"
        Me.lnk_MacAddresses.Size = New System.Drawing.Size(137, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_MacAddresses, Nothing)
        Me.lnk_MacAddresses.TabIndex = 101
        Me.lnk_MacAddresses.TabStop = True
        Me.lnk_MacAddresses.Text = "MAC Addresses Library .XML"
        '
        'lnk_RegionalSettings
        '
        Me.lnk_RegionalSettings.AutoSize = True
        Me.lnk_RegionalSettings.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_RegionalSettings.ForeColor = System.Drawing.Color.DarkGreen
        Me.lnk_RegionalSettings.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_RegionalSettings.LinkColor = System.Drawing.Color.Green
        Me.lnk_RegionalSettings.Location = New System.Drawing.Point(28, 135)
        Me.lnk_RegionalSettings.Name = "lnk_RegionalSettings"
        Me.lnk_RegionalSettings.Size = New System.Drawing.Size(97, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_RegionalSettings, Nothing)
        Me.lnk_RegionalSettings.TabIndex = 100
        Me.lnk_RegionalSettings.TabStop = True
        Me.lnk_RegionalSettings.Text = "Regional Settings"
        Me.m_ToolTipController.SetTitle(Me.lnk_RegionalSettings, "Go to External Information")
        Me.m_ToolTipController.SetToolTip(Me.lnk_RegionalSettings, "Click to go to External Information. Do you want to learn more about your Regional" & _
                " Settings?")
        Me.m_ToolTipController.SetToolTipIconType(Me.lnk_RegionalSettings, DevExpress.Utils.ToolTipIconType.Information)
        '
        'cp_Menu_External_Information
        '
        Me.cp_Menu_External_Information.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.cp_Menu_External_Information.Appearance.Options.UseForeColor = True
        Me.cp_Menu_External_Information.Location = New System.Drawing.Point(7, 471)
        Me.cp_Menu_External_Information.Name = "cp_Menu_External_Information"
        Me.cp_Menu_External_Information.Size = New System.Drawing.Size(68, 13)
        Me.cp_Menu_External_Information.TabIndex = 97
        Me.cp_Menu_External_Information.Text = "Information"
        '
        'tp_Features
        '
        Me.tp_Features.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.tp_Features.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tp_Features.Appearance.Options.UseBackColor = True
        Me.tp_Features.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tp_Features.Controls.Add(Me.cp_Menu_Features_Description)
        Me.tp_Features.Controls.Add(Me.lnk_Menu_Features_LaunchModule)
        Me.tp_Features.Controls.Add(Me.img_Menu_Features)
        Me.tp_Features.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp_Features.Location = New System.Drawing.Point(284, 202)
        Me.tp_Features.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tp_Features.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tp_Features.Name = "tp_Features"
        Me.tp_Features.Size = New System.Drawing.Size(410, 80)
        Me.m_ToolTipController.SetSuperTip(Me.tp_Features, Nothing)
        Me.tp_Features.TabIndex = 91
        '
        'cp_Menu_Features_Description
        '
        Me.cp_Menu_Features_Description.AutoSize = True
        Me.cp_Menu_Features_Description.ForeColor = System.Drawing.Color.Gray
        Me.cp_Menu_Features_Description.Location = New System.Drawing.Point(85, 42)
        Me.cp_Menu_Features_Description.Name = "cp_Menu_Features_Description"
        Me.cp_Menu_Features_Description.Size = New System.Drawing.Size(312, 13)
        Me.m_ToolTipController.SetSuperTip(Me.cp_Menu_Features_Description, Nothing)
        Me.cp_Menu_Features_Description.TabIndex = 80
        Me.cp_Menu_Features_Description.Text = "With features such as Clipboard Synchronizer or Date and Time Adjuster."
        '
        'lnk_Menu_Features_LaunchModule
        '
        Me.lnk_Menu_Features_LaunchModule.AutoSize = True
        Me.lnk_Menu_Features_LaunchModule.BackColor = System.Drawing.Color.Transparent
        Me.lnk_Menu_Features_LaunchModule.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Menu_Features_LaunchModule.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Menu_Features_LaunchModule.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_Menu_Features_LaunchModule.Location = New System.Drawing.Point(76, 17)
        Me.lnk_Menu_Features_LaunchModule.Name = "lnk_Menu_Features_LaunchModule"
        Me.lnk_Menu_Features_LaunchModule.Size = New System.Drawing.Size(267, 18)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Menu_Features_LaunchModule, Nothing)
        Me.lnk_Menu_Features_LaunchModule.TabIndex = 53
        Me.lnk_Menu_Features_LaunchModule.TabStop = True
        Me.lnk_Menu_Features_LaunchModule.Text = "Launch Features Module"
        '
        'img_Menu_Features
        '
        Me.img_Menu_Features.BackColor = System.Drawing.Color.Transparent
        Me.img_Menu_Features.Image = ImageResources.FeaturesIcon
        Me.img_Menu_Features.Location = New System.Drawing.Point(5, 8)
        Me.img_Menu_Features.Name = "img_Menu_Features"
        Me.img_Menu_Features.Size = New System.Drawing.Size(65, 65)
        Me.m_ToolTipController.SetSuperTip(Me.img_Menu_Features, Nothing)
        Me.img_Menu_Features.TabIndex = 6
        Me.img_Menu_Features.TabStop = False
        '
        'tp_Network
        '
        Me.tp_Network.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.tp_Network.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tp_Network.Appearance.Options.UseBackColor = True
        Me.tp_Network.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tp_Network.Controls.Add(Me.cp_Network_Description)
        Me.tp_Network.Controls.Add(Me.lnk_Network_LaunchModule)
        Me.tp_Network.Controls.Add(Me.img_Network)
        Me.tp_Network.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp_Network.Location = New System.Drawing.Point(284, 391)
        Me.tp_Network.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tp_Network.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tp_Network.Name = "tp_Network"
        Me.tp_Network.Size = New System.Drawing.Size(410, 80)
        Me.m_ToolTipController.SetSuperTip(Me.tp_Network, Nothing)
        Me.tp_Network.TabIndex = 93
        '
        'cp_Network_Description
        '
        Me.cp_Network_Description.AutoSize = True
        Me.cp_Network_Description.ForeColor = System.Drawing.Color.Gray
        Me.cp_Network_Description.Location = New System.Drawing.Point(85, 42)
        Me.cp_Network_Description.Name = "cp_Network_Description"
        Me.cp_Network_Description.Size = New System.Drawing.Size(310, 13)
        Me.m_ToolTipController.SetSuperTip(Me.cp_Network_Description, Nothing)
        Me.cp_Network_Description.TabIndex = 82
        Me.cp_Network_Description.Text = "With Identity Manager, Public IP Synchronizing and Remote Provisioning."
        '
        'lnk_Network_LaunchModule
        '
        Me.lnk_Network_LaunchModule.AutoSize = True
        Me.lnk_Network_LaunchModule.BackColor = System.Drawing.Color.Transparent
        Me.lnk_Network_LaunchModule.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Network_LaunchModule.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Network_LaunchModule.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_Network_LaunchModule.Location = New System.Drawing.Point(76, 17)
        Me.lnk_Network_LaunchModule.Name = "lnk_Network_LaunchModule"
        Me.lnk_Network_LaunchModule.Size = New System.Drawing.Size(202, 18)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Network_LaunchModule, Nothing)
        Me.lnk_Network_LaunchModule.TabIndex = 54
        Me.lnk_Network_LaunchModule.TabStop = True
        Me.lnk_Network_LaunchModule.Text = "Launch Network Module"
        '
        'img_Network
        '
        Me.img_Network.BackColor = System.Drawing.Color.Transparent
        Me.img_Network.Image = ImageResources.NetworkIcon
        Me.img_Network.Location = New System.Drawing.Point(4, 9)
        Me.img_Network.Name = "img_Network"
        Me.img_Network.Size = New System.Drawing.Size(64, 65)
        Me.m_ToolTipController.SetSuperTip(Me.img_Network, Nothing)
        Me.img_Network.TabIndex = 6
        Me.img_Network.TabStop = False
        '
        'img_Network_Background
        '
        Me.img_Network_Background.Image = ImageResources.SeparatorHorizontal
        Me.img_Network_Background.Location = New System.Drawing.Point(289, 187)
        Me.img_Network_Background.Name = "img_Network_Background"
        Me.img_Network_Background.Size = New System.Drawing.Size(411, 10)
        Me.m_ToolTipController.SetSuperTip(Me.img_Network_Background, Nothing)
        Me.img_Network_Background.TabIndex = 95
        Me.img_Network_Background.TabStop = False
        Me.img_Network_Background.Visible = False
        '
        'tp_Keyboard
        '
        Me.tp_Keyboard.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.tp_Keyboard.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tp_Keyboard.Appearance.Options.UseBackColor = True
        Me.tp_Keyboard.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tp_Keyboard.Controls.Add(Me.cp_Keyboard_Description)
        Me.tp_Keyboard.Controls.Add(Me.lnk_Keyboard_LaunchModule)
        Me.tp_Keyboard.Controls.Add(Me.img_Keyboard)
        Me.tp_Keyboard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp_Keyboard.Location = New System.Drawing.Point(284, 297)
        Me.tp_Keyboard.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tp_Keyboard.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tp_Keyboard.Name = "tp_Keyboard"
        Me.tp_Keyboard.Size = New System.Drawing.Size(410, 80)
        Me.m_ToolTipController.SetSuperTip(Me.tp_Keyboard, Nothing)
        Me.tp_Keyboard.TabIndex = 92
        '
        'cp_Keyboard_Description
        '
        Me.cp_Keyboard_Description.AutoSize = True
        Me.cp_Keyboard_Description.ForeColor = System.Drawing.Color.Gray
        Me.cp_Keyboard_Description.Location = New System.Drawing.Point(85, 42)
        Me.cp_Keyboard_Description.Name = "cp_Keyboard_Description"
        Me.cp_Keyboard_Description.Size = New System.Drawing.Size(312, 13)
        Me.m_ToolTipController.SetSuperTip(Me.cp_Keyboard_Description, Nothing)
        Me.cp_Keyboard_Description.TabIndex = 81
        Me.cp_Keyboard_Description.Text = "With the massive keyboard layout library and extended Unicode characters support." & _
            ""
        '
        'lnk_Keyboard_LaunchModule
        '
        Me.lnk_Keyboard_LaunchModule.AutoSize = True
        Me.lnk_Keyboard_LaunchModule.BackColor = System.Drawing.Color.Transparent
        Me.lnk_Keyboard_LaunchModule.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Keyboard_LaunchModule.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Keyboard_LaunchModule.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_Keyboard_LaunchModule.Location = New System.Drawing.Point(76, 17)
        Me.lnk_Keyboard_LaunchModule.Name = "lnk_Keyboard_LaunchModule"
        Me.lnk_Keyboard_LaunchModule.Size = New System.Drawing.Size(266, 18)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Keyboard_LaunchModule, Nothing)
        Me.lnk_Keyboard_LaunchModule.TabIndex = 54
        Me.lnk_Keyboard_LaunchModule.TabStop = True
        Me.lnk_Keyboard_LaunchModule.Text = "Launch Keyboard Layouter"
        '
        'img_Keyboard
        '
        Me.img_Keyboard.BackColor = System.Drawing.Color.Transparent
        Me.img_Keyboard.Image = ImageResources.KeyboardIcon
        Me.img_Keyboard.Location = New System.Drawing.Point(5, 8)
        Me.img_Keyboard.Name = "img_Keyboard"
        Me.img_Keyboard.Size = New System.Drawing.Size(65, 65)
        Me.m_ToolTipController.SetSuperTip(Me.img_Keyboard, Nothing)
        Me.img_Keyboard.TabIndex = 6
        Me.img_Keyboard.TabStop = False
        '
        'bm_Main
        '
        Me.bm_Main.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar_Main, Me.Bar_Status})
        Me.bm_Main.DockControls.Add(Me.BarDockControl3)
        Me.bm_Main.DockControls.Add(Me.BarDockControl2)
        Me.bm_Main.DockControls.Add(Me.BarDockControl1)
        Me.bm_Main.DockControls.Add(Me.BarDockControl4)
        Me.bm_Main.Form = Me
        Me.bm_Main.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.m_File, Me.m_Edit, Me.m_Options, Me.m_Manage, Me.s_File_OpenRegistry, Me.s_File_VersionInfo, Me.s_File_Exit, Me.s_Edit_Cut, Me.s_Edit_Copy, Me.s_Edit_Paste, Me.s_Edit_Delete, Me.s_Edit_Select_All, Me.s_Edit_Undo, Me.s_Edit_Invert_Selection, Me.bi_Edit_Regional_Settings, Me.bi_Edit_Network_Identities, Me.bi_Edit_Keyboard_Layouts, Me.bi_Edit_MAC_Addresses, Me.s_Options_Snap_to_Screenedges, Me.s_Options_Always_on_Top, Me.s_Options_Start_with_Windows, Me.s_Options_Hide_Taskbar_when_Minimized, Me.s_Manage_Features, Me.s_Manage_Windows_Keys_Blocker, Me.s_Manage_Drag_n_Close_Windows_Blocker, Me.s_Manage_Display_Blanker, Me.s_Manage_Registry_Editor, Me.s_Manage_Date_and_Time, Me.s_Manage_Network, Me.s_Options_Show_All_Tabs, Me.s_Options_Start_Minimized, Me.s_File_Remote, Me.s_Edit_Refresh})
        Me.bm_Main.MainMenu = Me.Bar_Main
        Me.bm_Main.MaxItemId = 35
        Me.bm_Main.StatusBar = Me.Bar_Status
        '
        'Bar_Main
        '
        Me.Bar_Main.BarName = "Bar_Main"
        Me.Bar_Main.DockCol = 0
        Me.Bar_Main.DockRow = 0
        Me.Bar_Main.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar_Main.FloatLocation = New System.Drawing.Point(81, 165)
        Me.Bar_Main.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.m_File), New DevExpress.XtraBars.LinkPersistInfo(Me.m_Edit), New DevExpress.XtraBars.LinkPersistInfo(Me.m_Options), New DevExpress.XtraBars.LinkPersistInfo(Me.m_Manage)})
        Me.Bar_Main.OptionsBar.AllowQuickCustomization = False
        Me.Bar_Main.OptionsBar.DrawDragBorder = False
        Me.Bar_Main.OptionsBar.UseWholeRow = True
        Me.Bar_Main.Text = "Bar_Main"
        '
        'm_File
        '
        Me.m_File.Caption = "&File"
        Me.m_File.Id = 0
        Me.m_File.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.s_File_OpenRegistry), New DevExpress.XtraBars.LinkPersistInfo(Me.s_File_Remote, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_File_VersionInfo), New DevExpress.XtraBars.LinkPersistInfo(Me.s_File_Exit, True)})
        Me.m_File.Name = "m_File"
        '
        's_File_OpenRegistry
        '
        Me.s_File_OpenRegistry.Caption = "Open Registry"
        Me.s_File_OpenRegistry.Glyph = ImageResources.RefreshIcon
        Me.s_File_OpenRegistry.Id = 6
        Me.s_File_OpenRegistry.Name = "s_File_OpenRegistry"
        '
        's_File_Remote
        '
        Me.s_File_Remote.Caption = "Remote Console"
        Me.s_File_Remote.Glyph = ImageResources.RemoteIcon
        Me.s_File_Remote.Id = 33
        Me.s_File_Remote.Name = "s_File_Remote"
        '
        's_File_VersionInfo
        '
        Me.s_File_VersionInfo.Caption = "About..."
        Me.s_File_VersionInfo.Glyph = CType(resources.GetObject("s_File_VersionInfo.Glyph"), System.Drawing.Image)
        Me.s_File_VersionInfo.Id = 7
        Me.s_File_VersionInfo.Name = "s_File_VersionInfo"
        Me.s_File_VersionInfo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        's_File_Exit
        '
        Me.s_File_Exit.Caption = "E&xit"
        Me.s_File_Exit.Glyph = ImageResources.ExitIcon
        Me.s_File_Exit.Id = 8
        Me.s_File_Exit.Name = "s_File_Exit"
        '
        'm_Edit
        '
        Me.m_Edit.Caption = "&Edit"
        Me.m_Edit.Id = 2
        Me.m_Edit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Undo), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Cut), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Copy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Paste), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Delete), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Select_All), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Invert_Selection, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Edit_Refresh)})
        Me.m_Edit.Name = "m_Edit"
        '
        's_Edit_Undo
        '
        Me.s_Edit_Undo.Caption = "Undo"
        Me.s_Edit_Undo.Enabled = False
        Me.s_Edit_Undo.Glyph = ImageResources.UndoIcon
        Me.s_Edit_Undo.Id = 14
        Me.s_Edit_Undo.Name = "s_Edit_Undo"
        '
        's_Edit_Cut
        '
        Me.s_Edit_Cut.Caption = "Cut"
        Me.s_Edit_Cut.Glyph = ImageResources.CutIcon
        Me.s_Edit_Cut.Id = 9
        Me.s_Edit_Cut.Name = "s_Edit_Cut"
        '
        's_Edit_Copy
        '
        Me.s_Edit_Copy.Caption = "Copy"
        Me.s_Edit_Copy.Glyph = ImageResources.CopyIcon
        Me.s_Edit_Copy.Id = 10
        Me.s_Edit_Copy.Name = "s_Edit_Copy"
        '
        's_Edit_Paste
        '
        Me.s_Edit_Paste.Caption = "Paste"
        Me.s_Edit_Paste.Glyph = ImageResources.PasteIcon
        Me.s_Edit_Paste.Id = 11
        Me.s_Edit_Paste.Name = "s_Edit_Paste"
        '
        's_Edit_Delete
        '
        Me.s_Edit_Delete.Caption = "Delete"
        Me.s_Edit_Delete.Glyph = ImageResources.DeleteIcon
        Me.s_Edit_Delete.Id = 12
        Me.s_Edit_Delete.Name = "s_Edit_Delete"
        '
        's_Edit_Select_All
        '
        Me.s_Edit_Select_All.Caption = "Select All"
        Me.s_Edit_Select_All.Glyph = ImageResources.SelectAllIcon
        Me.s_Edit_Select_All.Id = 13
        Me.s_Edit_Select_All.Name = "s_Edit_Select_All"
        '
        's_Edit_Invert_Selection
        '
        Me.s_Edit_Invert_Selection.Caption = "Invert Selection"
        Me.s_Edit_Invert_Selection.Glyph = ImageResources.InvertSelectionIcon
        Me.s_Edit_Invert_Selection.Id = 15
        Me.s_Edit_Invert_Selection.Name = "s_Edit_Invert_Selection"
        '
        's_Edit_Refresh
        '
        Me.s_Edit_Refresh.Caption = "Refresh"
        Me.s_Edit_Refresh.Glyph = ImageResources.RefreshIcon
        Me.s_Edit_Refresh.Id = 34
        Me.s_Edit_Refresh.Name = "s_Edit_Refresh"
        '
        'm_Options
        '
        Me.m_Options.Caption = "&Options"
        Me.m_Options.Id = 3
        Me.m_Options.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.s_Options_Snap_to_Screenedges), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Options_Always_on_Top), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Options_Start_with_Windows, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Options_Hide_Taskbar_when_Minimized), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Options_Show_All_Tabs, True)})
        Me.m_Options.Name = "m_Options"
        '
        's_Options_Snap_to_Screenedges
        '
        Me.s_Options_Snap_to_Screenedges.Caption = "Window snap to screen edges"
        Me.s_Options_Snap_to_Screenedges.Checked = My.MySettings.Default.ControlCenter_SnapEdges
        Me.s_Options_Snap_to_Screenedges.Id = 20
        Me.s_Options_Snap_to_Screenedges.Name = "s_Options_Snap_to_Screenedges"
        '
        's_Options_Always_on_Top
        '
        Me.s_Options_Always_on_Top.Caption = "Window always on top"
        Me.s_Options_Always_on_Top.Checked = My.MySettings.Default.ControlCenter_AlwaysOnTop
        Me.s_Options_Always_on_Top.Id = 21
        Me.s_Options_Always_on_Top.Name = "s_Options_Always_on_Top"
        '
        's_Options_Start_with_Windows
        '
        Me.s_Options_Start_with_Windows.Caption = "Start with Windows"
        Me.s_Options_Start_with_Windows.Checked = My.MySettings.Default.ControlCenter_StartWindows
        Me.s_Options_Start_with_Windows.Id = 22
        Me.s_Options_Start_with_Windows.Name = "s_Options_Start_with_Windows"
        '
        's_Options_Hide_Taskbar_when_Minimized
        '
        Me.s_Options_Hide_Taskbar_when_Minimized.Caption = "Hide Taskbar when Minimized"
        Me.s_Options_Hide_Taskbar_when_Minimized.Checked = My.MySettings.Default.ControlCenter_HideTaskMinimized
        Me.s_Options_Hide_Taskbar_when_Minimized.Id = 23
        Me.s_Options_Hide_Taskbar_when_Minimized.Name = "s_Options_Hide_Taskbar_when_Minimized"
        '
        's_Options_Show_All_Tabs
        '
        Me.s_Options_Show_All_Tabs.Caption = "Show all tabs as content (Instead of a menu)"
        Me.s_Options_Show_All_Tabs.Id = 31
        Me.s_Options_Show_All_Tabs.Name = "s_Options_Show_All_Tabs"
        Me.s_Options_Show_All_Tabs.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'm_Manage
        '
        Me.m_Manage.Caption = "Start&up"
        Me.m_Manage.Id = 4
        Me.m_Manage.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Features), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Windows_Keys_Blocker, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Drag_n_Close_Windows_Blocker), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Display_Blanker, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Registry_Editor, True), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Date_and_Time), New DevExpress.XtraBars.LinkPersistInfo(Me.s_Manage_Network, True)})
        Me.m_Manage.Name = "m_Manage"
        '
        's_Manage_Features
        '
        Me.s_Manage_Features.Caption = "Activate Features"
        Me.s_Manage_Features.Glyph = ImageResources.SettingsIcon
        Me.s_Manage_Features.Id = 24
        Me.s_Manage_Features.Name = "s_Manage_Features"
        '
        's_Manage_Windows_Keys_Blocker
        '
        Me.s_Manage_Windows_Keys_Blocker.Caption = "Manage Windows Keys Blocker"
        Me.s_Manage_Windows_Keys_Blocker.Id = 25
        Me.s_Manage_Windows_Keys_Blocker.Name = "s_Manage_Windows_Keys_Blocker"
        Me.s_Manage_Windows_Keys_Blocker.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        's_Manage_Drag_n_Close_Windows_Blocker
        '
        Me.s_Manage_Drag_n_Close_Windows_Blocker.Caption = "Edit Drag and close options"
        Me.s_Manage_Drag_n_Close_Windows_Blocker.Id = 26
        Me.s_Manage_Drag_n_Close_Windows_Blocker.Name = "s_Manage_Drag_n_Close_Windows_Blocker"
        Me.s_Manage_Drag_n_Close_Windows_Blocker.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        's_Manage_Display_Blanker
        '
        Me.s_Manage_Display_Blanker.Caption = "Configure Display Blanker"
        Me.s_Manage_Display_Blanker.Id = 27
        Me.s_Manage_Display_Blanker.Name = "s_Manage_Display_Blanker"
        '
        's_Manage_Registry_Editor
        '
        Me.s_Manage_Registry_Editor.Caption = "Edit Registry Settings"
        Me.s_Manage_Registry_Editor.Id = 28
        Me.s_Manage_Registry_Editor.Name = "s_Manage_Registry_Editor"
        '
        's_Manage_Date_and_Time
        '
        Me.s_Manage_Date_and_Time.Caption = "Edit Date and Time Settings"
        Me.s_Manage_Date_and_Time.Id = 29
        Me.s_Manage_Date_and_Time.Name = "s_Manage_Date_and_Time"
        '
        's_Manage_Network
        '
        Me.s_Manage_Network.Caption = "Configure Network Identities"
        Me.s_Manage_Network.Glyph = ImageResources.UndoIcon
        Me.s_Manage_Network.Id = 30
        Me.s_Manage_Network.Name = "s_Manage_Network"
        '
        'Bar_Status
        '
        Me.Bar_Status.BarName = "Status bar"
        Me.Bar_Status.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar_Status.DockCol = 0
        Me.Bar_Status.DockRow = 0
        Me.Bar_Status.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar_Status.OptionsBar.AllowQuickCustomization = False
        Me.Bar_Status.OptionsBar.DrawDragBorder = False
        Me.Bar_Status.OptionsBar.UseWholeRow = True
        Me.Bar_Status.Text = "Status bar"
        '
        'BarDockControl3
        '
        Me.m_ToolTipController.SetSuperTip(Me.BarDockControl3, Nothing)
        '
        'BarDockControl2
        '
        Me.m_ToolTipController.SetSuperTip(Me.BarDockControl2, Nothing)
        '
        'BarDockControl1
        '
        Me.m_ToolTipController.SetSuperTip(Me.BarDockControl1, Nothing)
        '
        'BarDockControl4
        '
        Me.m_ToolTipController.SetSuperTip(Me.BarDockControl4, Nothing)
        '
        'bi_Edit_Regional_Settings
        '
        Me.bi_Edit_Regional_Settings.Caption = "Regional Settings"
        Me.bi_Edit_Regional_Settings.Id = 16
        Me.bi_Edit_Regional_Settings.Name = "bi_Edit_Regional_Settings"
        '
        'bi_Edit_Network_Identities
        '
        Me.bi_Edit_Network_Identities.Caption = "Network Identities"
        Me.bi_Edit_Network_Identities.Id = 17
        Me.bi_Edit_Network_Identities.Name = "bi_Edit_Network_Identities"
        '
        'bi_Edit_Keyboard_Layouts
        '
        Me.bi_Edit_Keyboard_Layouts.Caption = "Keyboard Layouts"
        Me.bi_Edit_Keyboard_Layouts.Id = 18
        Me.bi_Edit_Keyboard_Layouts.Name = "bi_Edit_Keyboard_Layouts"
        '
        'bi_Edit_MAC_Addresses
        '
        Me.bi_Edit_MAC_Addresses.Caption = "Computer's MAC Addresses"
        Me.bi_Edit_MAC_Addresses.Id = 19
        Me.bi_Edit_MAC_Addresses.Name = "bi_Edit_MAC_Addresses"
        '
        's_Options_Start_Minimized
        '
        Me.s_Options_Start_Minimized.Caption = "Start Minimized"
        Me.s_Options_Start_Minimized.Checked = My.MySettings.Default.ControlCenter_StartMinimized
        Me.s_Options_Start_Minimized.Id = 32
        Me.s_Options_Start_Minimized.Name = "s_Options_Start_Minimized"
        '
        'dlf_Main
        '
        Me.dlf_Main.LookAndFeel.SkinName = "Black"
        '
        'ni_Main_TrayIcon
        '
        Me.ni_Main_TrayIcon.ContextMenuStrip = Me.cm_TrayIcon
        Me.ni_Main_TrayIcon.Text = "Right-Click for more configuration options."
        Me.ni_Main_TrayIcon.Visible = True
        '
        'cm_TrayIcon
        '
        Me.cm_TrayIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.s_TrayIcon_Configuration, Me.s_TrayIcon_Startup_Programs, Me.s_TrayIcon_Edit, Me.ToolStripSeparator3, Me.s_TrayIcon_Options, Me.ToolStripSeparator2, Me.s_TrayIcon_Exit})
        Me.cm_TrayIcon.Name = "cm_TrayIcon"
        Me.cm_TrayIcon.Size = New System.Drawing.Size(151, 126)
        Me.m_ToolTipController.SetSuperTip(Me.cm_TrayIcon, Nothing)
        '
        's_TrayIcon_Configuration
        '
        Me.s_TrayIcon_Configuration.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.s_TrayIcon_Configuration_OpenRegistryFile, Me.ToolStripMenuItem1, Me.s_TrayIcon_Features, Me.s_TrayIcon_Features_Enable_Disable_Features, Me.ToolStripSeparator1, Me.s_TrayIcon_Manage, Me.ToolStripSeparator4, Me.s_TrayIcon_Edit_Regional_Settings, Me.s_TrayIcon_Edit_Network_Identities, Me.ToolStripSeparator5, Me.s_TrayIcon_Edit_Keyboard_Layouts})
        Me.s_TrayIcon_Configuration.Name = "s_TrayIcon_Configuration"
        Me.s_TrayIcon_Configuration.Size = New System.Drawing.Size(150, 22)
        Me.s_TrayIcon_Configuration.Text = "Configuration"
        '
        's_TrayIcon_Configuration_OpenRegistryFile
        '
        Me.s_TrayIcon_Configuration_OpenRegistryFile.Image = ImageResources.SettingsIcon
        Me.s_TrayIcon_Configuration_OpenRegistryFile.Name = "s_TrayIcon_Configuration_OpenRegistryFile"
        Me.s_TrayIcon_Configuration_OpenRegistryFile.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Configuration_OpenRegistryFile.Text = "Open Registry File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(178, 6)
        '
        's_TrayIcon_Features
        '
        Me.s_TrayIcon_Features.Name = "s_TrayIcon_Features"
        Me.s_TrayIcon_Features.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Features.Text = "Features"
        Me.s_TrayIcon_Features.Visible = False
        '
        's_TrayIcon_Features_Enable_Disable_Features
        '
        Me.s_TrayIcon_Features_Enable_Disable_Features.Name = "s_TrayIcon_Features_Enable_Disable_Features"
        Me.s_TrayIcon_Features_Enable_Disable_Features.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Features_Enable_Disable_Features.Text = "Enable/Disable Features"
        Me.s_TrayIcon_Features_Enable_Disable_Features.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(178, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        's_TrayIcon_Manage
        '
        Me.s_TrayIcon_Manage.Name = "s_TrayIcon_Manage"
        Me.s_TrayIcon_Manage.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Manage.Text = "Manage"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(178, 6)
        '
        's_TrayIcon_Edit_Regional_Settings
        '
        Me.s_TrayIcon_Edit_Regional_Settings.Name = "s_TrayIcon_Edit_Regional_Settings"
        Me.s_TrayIcon_Edit_Regional_Settings.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Edit_Regional_Settings.Text = "Regional Settings"
        '
        's_TrayIcon_Edit_Network_Identities
        '
        Me.s_TrayIcon_Edit_Network_Identities.Name = "s_TrayIcon_Edit_Network_Identities"
        Me.s_TrayIcon_Edit_Network_Identities.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Edit_Network_Identities.Text = "Network Identities"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        '
        's_TrayIcon_Edit_Keyboard_Layouts
        '
        Me.s_TrayIcon_Edit_Keyboard_Layouts.Name = "s_TrayIcon_Edit_Keyboard_Layouts"
        Me.s_TrayIcon_Edit_Keyboard_Layouts.Size = New System.Drawing.Size(181, 22)
        Me.s_TrayIcon_Edit_Keyboard_Layouts.Text = "Keyboard Layouts"
        '
        's_TrayIcon_Startup_Programs
        '
        Me.s_TrayIcon_Startup_Programs.Image = ImageResources.StartupIcon
        Me.s_TrayIcon_Startup_Programs.Name = "s_TrayIcon_Startup_Programs"
        Me.s_TrayIcon_Startup_Programs.Size = New System.Drawing.Size(150, 22)
        Me.s_TrayIcon_Startup_Programs.Text = "Startup Programs"
        Me.s_TrayIcon_Startup_Programs.Visible = False
        '
        's_TrayIcon_Edit
        '
        Me.s_TrayIcon_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.s_TrayIcon_Edit_Undo, Me.s_TrayIcon_Edit_Cut, Me.ToolStripSeparator6, Me.s_TrayIcon_Edit_Copy, Me.s_TrayIcon_Edit_Paste, Me.s_TrayIcon_Edit_Select_All, Me.s_TrayIcon_Edit_Delete, Me.ToolStripSeparator7, Me.s_TrayIcon_Edit_Invert_Selection, Me.s_TrayIcon_Edit_Refresh})
        Me.s_TrayIcon_Edit.Name = "s_TrayIcon_Edit"
        Me.s_TrayIcon_Edit.Size = New System.Drawing.Size(150, 22)
        Me.s_TrayIcon_Edit.Text = "Edit"
        '
        's_TrayIcon_Edit_Undo
        '
        Me.s_TrayIcon_Edit_Undo.Enabled = False
        Me.s_TrayIcon_Edit_Undo.Image = ImageResources.UndoIcon
        Me.s_TrayIcon_Edit_Undo.Name = "s_TrayIcon_Edit_Undo"
        Me.s_TrayIcon_Edit_Undo.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Undo.Text = "Undo"
        '
        's_TrayIcon_Edit_Cut
        '
        Me.s_TrayIcon_Edit_Cut.Image = ImageResources.CutIcon
        Me.s_TrayIcon_Edit_Cut.Name = "s_TrayIcon_Edit_Cut"
        Me.s_TrayIcon_Edit_Cut.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Cut.Text = "Cut"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(229, 6)
        '
        's_TrayIcon_Edit_Copy
        '
        Me.s_TrayIcon_Edit_Copy.Image = ImageResources.CopyIcon
        Me.s_TrayIcon_Edit_Copy.Name = "s_TrayIcon_Edit_Copy"
        Me.s_TrayIcon_Edit_Copy.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Copy.Text = "Copy"
        '
        's_TrayIcon_Edit_Paste
        '
        Me.s_TrayIcon_Edit_Paste.Image = ImageResources.PasteIcon
        Me.s_TrayIcon_Edit_Paste.Name = "s_TrayIcon_Edit_Paste"
        Me.s_TrayIcon_Edit_Paste.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Paste.Text = "Paste"
        '
        's_TrayIcon_Edit_Select_All
        '
        Me.s_TrayIcon_Edit_Select_All.Image = ImageResources.SelectAllIcon
        Me.s_TrayIcon_Edit_Select_All.Name = "s_TrayIcon_Edit_Select_All"
        Me.s_TrayIcon_Edit_Select_All.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Select_All.Text = "Select All"
        '
        's_TrayIcon_Edit_Delete
        '
        Me.s_TrayIcon_Edit_Delete.Image = ImageResources.DeleteIcon
        Me.s_TrayIcon_Edit_Delete.Name = "s_TrayIcon_Edit_Delete"
        Me.s_TrayIcon_Edit_Delete.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Delete.Text = "Delete"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(229, 6)
        '
        's_TrayIcon_Edit_Invert_Selection
        '
        Me.s_TrayIcon_Edit_Invert_Selection.Image = ImageResources.InvertSelectionIcon
        Me.s_TrayIcon_Edit_Invert_Selection.Name = "s_TrayIcon_Edit_Invert_Selection"
        Me.s_TrayIcon_Edit_Invert_Selection.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Invert_Selection.Text = "Invert Selection"
        '
        's_TrayIcon_Edit_Refresh
        '
        Me.s_TrayIcon_Edit_Refresh.Image = ImageResources.RefreshIcon
        Me.s_TrayIcon_Edit_Refresh.Name = "s_TrayIcon_Edit_Refresh"
        Me.s_TrayIcon_Edit_Refresh.Size = New System.Drawing.Size(232, 22)
        Me.s_TrayIcon_Edit_Refresh.Text = "Refresh"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(147, 6)
        '
        's_TrayIcon_Options
        '
        Me.s_TrayIcon_Options.Name = "s_TrayIcon_Options"
        Me.s_TrayIcon_Options.Size = New System.Drawing.Size(150, 22)
        Me.s_TrayIcon_Options.Text = "Options"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(147, 6)
        '
        's_TrayIcon_Exit
        '
        Me.s_TrayIcon_Exit.Image = ImageResources.ExitIcon
        Me.s_TrayIcon_Exit.Name = "s_TrayIcon_Exit"
        Me.s_TrayIcon_Exit.Size = New System.Drawing.Size(150, 22)
        Me.s_TrayIcon_Exit.Text = "Exit"
        '
        'bi_Manage_Startup_Programs
        '
        Me.bi_Manage_Startup_Programs.Caption = "Startup Programs"
        Me.bi_Manage_Startup_Programs.Glyph = ImageResources.StartupIcon
        Me.bi_Manage_Startup_Programs.Id = 5
        Me.bi_Manage_Startup_Programs.Name = "bi_Manage_Startup_Programs"
        '
        'lnk_Control_Center_Edit_Windows_Updates_Information
        '
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.AutoSize = True
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.ForeColor = System.Drawing.Color.SteelBlue
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.Location = New System.Drawing.Point(589, 46)
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.Name = "lnk_Control_Center_Edit_Windows_Updates_Information"
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.Size = New System.Drawing.Size(105, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_Control_Center_Edit_Windows_Updates_Information, Nothing)
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.TabIndex = 108
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.TabStop = True
        Me.lnk_Control_Center_Edit_Windows_Updates_Information.Text = "Check for new Updates"
        '
        'pic_External_Content_Background
        '
        Me.pic_External_Content_Background.BackColor = System.Drawing.Color.Transparent
        Me.pic_External_Content_Background.BackgroundImage = ImageResources.ContentBackground
        Me.pic_External_Content_Background.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic_External_Content_Background.Controls.Add(Me.lnk_RegionalSettings)
        Me.pic_External_Content_Background.Controls.Add(Me.lnk_MacAddresses)
        Me.pic_External_Content_Background.Controls.Add(Me.lnk_RegistryMonitor)
        Me.pic_External_Content_Background.Location = New System.Drawing.Point(0, 88)
        Me.pic_External_Content_Background.Name = "pic_External_Content_Background"
        Me.pic_External_Content_Background.Size = New System.Drawing.Size(196, 231)
        Me.m_ToolTipController.SetSuperTip(Me.pic_External_Content_Background, Nothing)
        Me.pic_External_Content_Background.TabIndex = 110
        '
        'pic_Menu_External_Content_Background
        '
        Me.pic_Menu_External_Content_Background.BackColor = System.Drawing.Color.Transparent
        Me.pic_Menu_External_Content_Background.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Menu_External_Content_Background.Image = ImageResources.MenuContentBackground
        Me.pic_Menu_External_Content_Background.Location = New System.Drawing.Point(0, 65)
        Me.pic_Menu_External_Content_Background.Name = "pic_Menu_External_Content_Background"
        Me.pic_Menu_External_Content_Background.Size = New System.Drawing.Size(252, 72)
        Me.m_ToolTipController.SetSuperTip(Me.pic_Menu_External_Content_Background, Nothing)
        Me.pic_Menu_External_Content_Background.TabIndex = 111
        Me.pic_Menu_External_Content_Background.TabStop = False
        '
        'm_ToolTipController
        '
        Me.m_ToolTipController.Appearance.Options.UseTextOptions = True
        Me.m_ToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.m_ToolTipController.Rounded = True
        Me.m_ToolTipController.RoundRadius = 4
        '
        'lnk_MenuData_Credits_Translations
        '
        Me.lnk_MenuData_Credits_Translations.AutoSize = True
        Me.lnk_MenuData_Credits_Translations.BackColor = System.Drawing.Color.Transparent
        Me.lnk_MenuData_Credits_Translations.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_MenuData_Credits_Translations.ForeColor = System.Drawing.Color.SteelBlue
        Me.lnk_MenuData_Credits_Translations.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnk_MenuData_Credits_Translations.LinkColor = System.Drawing.Color.SteelBlue
        Me.lnk_MenuData_Credits_Translations.Location = New System.Drawing.Point(28, 375)
        Me.lnk_MenuData_Credits_Translations.Name = "lnk_MenuData_Credits_Translations"
        Me.lnk_MenuData_Credits_Translations.Size = New System.Drawing.Size(103, 14)
        Me.m_ToolTipController.SetSuperTip(Me.lnk_MenuData_Credits_Translations, Nothing)
        Me.lnk_MenuData_Credits_Translations.TabIndex = 113
        Me.lnk_MenuData_Credits_Translations.TabStop = True
        Me.lnk_MenuData_Credits_Translations.Text = "Create Translation"
        '
        'MainForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 512)
        Me.Controls.Add(Me.pic_Menu_External_Content_Background)
        Me.Controls.Add(Me.lnk_MenuData_Credits_Translations)
        Me.Controls.Add(Me.tp_Security)
        Me.Controls.Add(Me.lnk_Control_Center_Edit_Windows_Updates_Information)
        Me.Controls.Add(Me.img_Security_Background)
        Me.Controls.Add(Me.pic_External_Content_Background)
        Me.Controls.Add(Me.pic_External_Header_Background)
        Me.Controls.Add(Me.lnk_Menu_Data_DevelopmentNotes)
        Me.Controls.Add(Me.cp_Menu_External_Information)
        Me.Controls.Add(Me.lb_Menu_Data_Credits)
        Me.Controls.Add(Me.tp_Features)
        Me.Controls.Add(Me.tp_Network)
        Me.Controls.Add(Me.tp_Keyboard)
        Me.Controls.Add(Me.img_Network_Background)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl3)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "ControlCenter_Position", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = My.MySettings.Default.ControlCenter_Position
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.m_ToolTipController.SetSuperTip(Me, Nothing)
        Me.Text = "Jalnemex's ControlCenter Pro"
        Me.tp_Security.EndInit()
        Me.tp_Security.ResumeLayout(False)
        Me.tp_Security.PerformLayout()
        CType(Me.img_Security, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_Security_Background, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_External_Header_Background, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_Features.EndInit()
        Me.tp_Features.ResumeLayout(False)
        Me.tp_Features.PerformLayout()
        CType(Me.img_Menu_Features, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_Network.EndInit()
        Me.tp_Network.ResumeLayout(False)
        Me.tp_Network.PerformLayout()
        CType(Me.img_Network, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_Network_Background, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tp_Keyboard.EndInit()
        Me.tp_Keyboard.ResumeLayout(False)
        Me.tp_Keyboard.PerformLayout()
        CType(Me.img_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bm_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_TrayIcon.ResumeLayout(False)
        Me.pic_External_Content_Background.ResumeLayout(False)
        Me.pic_External_Content_Background.PerformLayout()
        CType(Me.pic_Menu_External_Content_Background, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
