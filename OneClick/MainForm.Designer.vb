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
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StopAllItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorTop = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorHelpOne = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorHelpTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.SupportItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorHelpThree = New System.Windows.Forms.ToolStripSeparator()
        Me.ContactItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirstToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisabledToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorToolsOne = New System.Windows.Forms.ToolStripSeparator()
        Me.SecondToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiddenToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorToolsTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.SeventhToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EighthToolItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeparatorBottom = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TrayMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayMenu
        Me.TrayIcon.Text = UiText.Tray_Text
        Me.TrayIcon.Visible = True
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StopAllItem, Me.SeparatorTop, Me.HelpMenu, Me.ToolsMenu, Me.SeparatorBottom, Me.ExitItem})
        Me.TrayMenu.Name = UiText.TrayMenuName
        Me.TrayMenu.Size = New System.Drawing.Size(183, 126)
        '
        'StopAllItem
        '
        Me.StopAllItem.Name = UiText.StopAllName
        Me.StopAllItem.Size = New System.Drawing.Size(182, 22)
        Me.StopAllItem.Text = UiText.StopAll_Text
        '
        'SeparatorTop
        '
        Me.SeparatorTop.Name = UiText.SeparatorTopName
        Me.SeparatorTop.Size = New System.Drawing.Size(179, 6)
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualItem, Me.SeparatorHelpOne, Me.AboutItem, Me.WebsiteItem, Me.SeparatorHelpTwo, Me.SupportItem, Me.ForumItem, Me.SeparatorHelpThree, Me.ContactItem})
        Me.HelpMenu.Name = UiText.HelpMenuName
        Me.HelpMenu.Size = New System.Drawing.Size(182, 22)
        Me.HelpMenu.Text = UiText.HelpMenu_Text
        '
        'ManualItem
        '
        Me.ManualItem.Image = AppImages.taskbar_time
        Me.ManualItem.Name = UiText.ManualName
        Me.ManualItem.Size = New System.Drawing.Size(181, 22)
        Me.ManualItem.Text = UiText.Manual_Text
        '
        'SeparatorHelpOne
        '
        Me.SeparatorHelpOne.Name = UiText.SeparatorHelpOneName
        Me.SeparatorHelpOne.Size = New System.Drawing.Size(178, 6)
        '
        'AboutItem
        '
        Me.AboutItem.Image = AppImages.taskbar_add
        Me.AboutItem.Name = UiText.AboutName
        Me.AboutItem.Size = New System.Drawing.Size(181, 22)
        Me.AboutItem.Text = UiText.About_Text
        '
        'WebsiteItem
        '
        Me.WebsiteItem.Name = UiText.WebsiteName
        Me.WebsiteItem.Size = New System.Drawing.Size(181, 22)
        Me.WebsiteItem.Text = UiText.Website_Text
        '
        'SeparatorHelpTwo
        '
        Me.SeparatorHelpTwo.Name = UiText.SeparatorHelpTwoName
        Me.SeparatorHelpTwo.Size = New System.Drawing.Size(178, 6)
        '
        'SupportItem
        '
        Me.SupportItem.Name = UiText.SupportName
        Me.SupportItem.Size = New System.Drawing.Size(181, 22)
        Me.SupportItem.Text = UiText.Support_Text
        '
        'ForumItem
        '
        Me.ForumItem.Name = UiText.ForumName
        Me.ForumItem.Size = New System.Drawing.Size(181, 22)
        Me.ForumItem.Text = UiText.Forum_Text
        '
        'SeparatorHelpThree
        '
        Me.SeparatorHelpThree.Name = UiText.SeparatorHelpThreeName
        Me.SeparatorHelpThree.Size = New System.Drawing.Size(178, 6)
        '
        'ContactItem
        '
        Me.ContactItem.Image = AppImages.taskbar_help
        Me.ContactItem.Name = UiText.ContactName
        Me.ContactItem.Size = New System.Drawing.Size(181, 22)
        Me.ContactItem.Text = UiText.Contact_Text
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstToolItem, Me.DisabledToolItem, Me.SeparatorToolsOne, Me.SecondToolItem, Me.ThirdToolItem, Me.FourthToolItem, Me.HiddenToolItem, Me.SeparatorToolsTwo, Me.SeventhToolItem, Me.EighthToolItem})
        Me.ToolsMenu.Name = UiText.ToolsMenuName
        Me.ToolsMenu.Size = New System.Drawing.Size(182, 22)
        Me.ToolsMenu.Text = UiText.ToolsMenu_Text
        '
        'FirstToolItem
        '
        Me.FirstToolItem.Image = AppImages.taskbar_help
        Me.FirstToolItem.Name = UiText.FirstToolName
        Me.FirstToolItem.Size = New System.Drawing.Size(222, 22)
        Me.FirstToolItem.Text = UiText.StartCenter_Text
        '
        'DisabledToolItem
        '
        Me.DisabledToolItem.Enabled = False
        Me.DisabledToolItem.Image = AppImages.taskbar_sched
        Me.DisabledToolItem.Name = UiText.DisabledToolName
        Me.DisabledToolItem.Size = New System.Drawing.Size(222, 22)
        Me.DisabledToolItem.Text = UiText.OneClick_Text
        '
        'SeparatorToolsOne
        '
        Me.SeparatorToolsOne.Name = UiText.SeparatorToolsOneName
        Me.SeparatorToolsOne.Size = New System.Drawing.Size(219, 6)
        '
        'SecondToolItem
        '
        Me.SecondToolItem.Image = AppImages.taskbar_sqlstatus
        Me.SecondToolItem.Name = UiText.SecondToolName
        Me.SecondToolItem.Size = New System.Drawing.Size(222, 22)
        Me.SecondToolItem.Text = UiText.RegistryRepair_Text
        '
        'ThirdToolItem
        '
        Me.ThirdToolItem.Image = AppImages.taskbar_sqllocal
        Me.ThirdToolItem.Name = UiText.ThirdToolName
        Me.ThirdToolItem.Size = New System.Drawing.Size(222, 22)
        Me.ThirdToolItem.Text = UiText.RegistryDefrag_Text
        '
        'FourthToolItem
        '
        Me.FourthToolItem.Image = AppImages.taskbar_sqlupgrade
        Me.FourthToolItem.Name = UiText.FourthToolName
        Me.FourthToolItem.Size = New System.Drawing.Size(222, 22)
        Me.FourthToolItem.Text = UiText.DiskDefrag_Text
        '
        'HiddenToolItem
        '
        Me.HiddenToolItem.Image = AppImages.taskbar_skype
        Me.HiddenToolItem.Name = UiText.HiddenToolName
        Me.HiddenToolItem.Size = New System.Drawing.Size(222, 22)
        Me.HiddenToolItem.Text = UiText.StartupMgr_Text
        Me.HiddenToolItem.Visible = False
        '
        'SeparatorToolsTwo
        '
        Me.SeparatorToolsTwo.Name = UiText.SeparatorToolsTwoName
        Me.SeparatorToolsTwo.Size = New System.Drawing.Size(219, 6)
        '
        'SeventhToolItem
        '
        Me.SeventhToolItem.Image = AppImages.taskbar_dbupdate
        Me.SeventhToolItem.Name = UiText.SeventhToolName
        Me.SeventhToolItem.Size = New System.Drawing.Size(222, 22)
        Me.SeventhToolItem.Text = UiText.RegistryEditor_Text
        '
        'EighthToolItem
        '
        Me.EighthToolItem.Image = AppImages.taskbar_sms
        Me.EighthToolItem.Name = UiText.EighthToolName
        Me.EighthToolItem.Size = New System.Drawing.Size(222, 22)
        Me.EighthToolItem.Text = UiText.RecoveryWizard_Text
        '
        'SeparatorBottom
        '
        Me.SeparatorBottom.Name = UiText.SeparatorBottomName
        Me.SeparatorBottom.Size = New System.Drawing.Size(179, 6)
        '
        'ExitItem
        '
        Me.ExitItem.Name = UiText.ExitName
        Me.ExitItem.Size = New System.Drawing.Size(182, 22)
        Me.ExitItem.Text = UiText.Exit_Text
        '
        'ServiceTimer
        '
        Me.ServiceTimer.Enabled = True
        Me.ServiceTimer.Interval = 3000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 369)
        Me.Name = UiText.FormName
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = UiText.ProgramName
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.TrayMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StopAllItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorTop As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorHelpOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorHelpTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupportItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorHelpThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContactItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisabledToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorToolsOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SecondToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiddenToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorToolsTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeventhToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EighthToolItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorBottom As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ServiceTimer As System.Windows.Forms.Timer

End Class
