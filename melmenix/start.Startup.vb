' Sets up the main form's startup and shutdown, its tray handling and its menu actions, keeping
' their state in settings read and written through DDX.Registry. Load adjusts captions for the
' licence tier, builds one radio-style item per installed skin, may run a silent update check, and
' then calls SetMainFormSizePosition to restore icons, placement, taskbar, topmost and opacity
' options. FormClosing can ask for confirmation and saves the window state and bounds under the
' same Main keys, so the next launch resumes from them. The tray clicks, the tray menu and Resize
' share one minimise/restore scheme driven by Tray_HideTaskbarMin and Tray_AlwaysHideTaskbar,
' which the two taskbar check items write back.
Option Explicit On
Imports DevExpress.XtraBars
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.Utils
Imports Microsoft.Win32
Imports BradeLor

Partial Public Class start
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Assigns menu and toolbar glyphs from image files by name. Each tray menu item copies the
    ''' image of a bar item assigned above it, so a copy must stay below its source or it picks up
    ''' whatever glyph the bar item held before.
    ''' </summary>
    Private Sub LoadImages()
        Me.BarCheckItem1.Glyph = DDX.Common.GetFileImage("res_16x16_exit.png")
        Me.BarButtonItem17.Glyph = DDX.Common.GetFileImage("res_16x16_exit.png")
        Me.ToolStripMenuItem3.Image = Me.BarButtonItem17.Glyph
        Me.BarButtonItem16.Glyph = DDX.Common.GetFileImage("res_16x16_recoverycenter.png")
        Me.ToolStripMenuItem12.Image = Me.BarButtonItem16.Glyph
        Me.BarButtonItem14.Glyph = DDX.Common.GetFileImage("res_16x16_arguments.png")
        Me.ToolStripMenuItem11.Image = Me.BarButtonItem14.Glyph
        Me.BarButtonItem24.Glyph = DDX.Common.GetFileImage("res_16x16_arguments.png")
        Me.BarButtonItem10.Glyph = DDX.Common.GetFileImage("res_16x16_regrepair.png")
        Me.ToolStripMenuItem13.Image = Me.BarButtonItem10.Glyph
        Me.BarButtonItem9.Glyph = DDX.Common.GetFileImage("res_16x16_register.png")
        Me.ToolStripMenuItem10.Image = Me.BarButtonItem9.Glyph
        Me.BarButtonItem15.Glyph = DDX.Common.GetFileImage("res_16x16_register.png")
        Me.BarButtonItem33.Glyph = DDX.Common.GetFileImage("res_16x16_regedit.png")
        Me.BarButtonItem1.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
        Me.BarButtonItem13.Glyph = DDX.Common.GetFileImage("res_16x16_recoverycenter.png")
        Me.BarButtonItem8.Glyph = DDX.Common.GetFileImage("res_16x16_regrepair.png")
        Me.BarButtonItem26.Glyph = DDX.Common.GetFileImage("res_16x16_startup.png")
        Me.ToolStripMenuItem14.Image = Me.BarButtonItem26.Glyph
        Me.BarButtonItem27.Glyph = DDX.Common.GetFileImage("res_16x16_defrag.png")
        Me.ToolStripMenuItem15.Image = Me.BarButtonItem27.Glyph
        Me.BarButtonItem32.Glyph = DDX.Common.GetFileImage("res_16x16_defrag.png")
        Me.ToolStripMenuItem16.Image = Me.BarButtonItem33.Glyph
        Me.BarButtonItem29.Glyph = DDX.Common.GetFileImage("res_16x16_diskcleanup.png")
        Me.ToolStripMenuItem17.Image = Me.BarButtonItem29.Glyph
        Me.BarButtonItem3.Glyph = DDX.Common.GetFileImage("res_16x16_help_round.png")
        Me.ToolStripMenuItem5.Image = Me.BarButtonItem3.Glyph
        Me.BarButtonItem4.Glyph = DDX.Common.GetFileImage("res_16x16_productupdates.png")
        Me.ToolStripMenuItem6.Image = Me.BarButtonItem4.Glyph
        Me.BarButtonItem2.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
        Me.BarButtonItem7.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
        Me.ToolStripMenuItem9.Image = Me.BarButtonItem2.Glyph
        Me.ToolStripMenuItem2.Image = Me.BarButtonItem2.Glyph
    End Sub
    ''' <summary>
    ''' Restores saved UI state at the end of Load. LoadImages must run first because the tray icon
    ''' and menus rely on its glyphs.
    ''' </summary>
    Private Sub SetMainFormSizePosition()
        LoadImages()
        Me.TrayIcon.Icon = Me.Icon
        Me.LabelControl1.Text = "Revision " & DDX.Common.AppVersion()
        ' ActiveTech is a stored integer, so any nonzero value turns the check item on. When it is
        ' off, the designer's wording stays in place.
        Me.BarCheckItem2.Checked = CBool(DDX.Registry.RegIntegerRead("Main", "ActiveTech", 0))
        Dim blnATech As Boolean = Me.BarCheckItem2.Checked
        If blnATech = True Then
            Me.LinkLabel11.Text = "Disable Active Repair"
            Me.BarCheckItem2.Caption = "Active Repair Enabled"
            Me.BarCheckItem2.Checked = True
        End If
        ' A Firstloadsize of 1 makes this launch centre the window and clear the flag, so only
        ' that one start ignores the saved X, Y and State.
        If DDX.Registry.RegIntegerRead("Main", "Firstloadsize", 0) <> 1& Then 'only set initial form size once
            ' An X of 0, which LoadDefaults also writes, counts as no saved position and centres
            ' the window instead.
            If DDX.Registry.RegIntegerRead("Main", "X", 0) = 0 Then
                Me.StartPosition = FormStartPosition.CenterScreen
                Me.Left = CInt(Me.Left + Me.Width / 2 - (Me.Width / 2))
                Me.Top = CInt(Me.Top + Me.Height / 2 - (Me.Height / 2))
            Else
                ' A start position of its own keeps Mono from centring the window again when the
                ' taskbar setting below recreates its handle.
                Me.StartPosition = FormStartPosition.Manual
                Me.Left = DDX.Registry.RegIntegerRead("Main", "X", 0)
                Me.Top = DDX.Registry.RegIntegerRead("Main", "Y", 0)
            End If
            ' The stored integer maps straight onto FormWindowState (0 Normal, 2 Maximized).
            ' FormClosing never writes 1, so a window closed while minimised reopens normal.
            Me.WindowState = DDX.Registry.RegIntegerRead("Main", "State", 0)
        Else
            Me.StartPosition = FormStartPosition.CenterScreen
            DDX.Registry.RegIntegerWrite("Main", "Firstloadsize", 0)
        End If
        ' AlwaysonTop goes through CBool, so any nonzero stored value pins the window and ticks
        ' the matching menu item.
        Me.TopMost = CBool(DDX.Registry.RegIntegerRead("Main", "AlwaysonTop", 0))
        Me.BarCheckItem8.Checked = CBool(DDX.Registry.RegIntegerRead("Main", "AlwaysonTop", 0))
        If DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0) = 1 Then
            Me.ShowInTaskbar = False
            BarCheckItem17.Checked = True
        Else
            Me.ShowInTaskbar = True
        End If
        If DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0) = 1 Then
            BarCheckItem18.Checked = True
        End If
        ' SnapToEdges defaults to 1, so snapping starts enabled when the key is absent.
        If DDX.Registry.RegIntegerRead("Main", "SnapToEdges", 1) = 1 Then
            Me.BarCheckItem7.Checked = True
        End If
        Me.Bar2.Visible = True
        ' This runs after placement so the minimised state is not overwritten by the saved State
        ' above. Minimising also fires start_Resize, which may hide the window to the tray, and
        ' the balloon shows for 1500 ms.
        If DDX.Registry.RegIntegerRead("Settings", "StartMinimized", 0) = 1 Then
            Me.WindowState = FormWindowState.Minimized
            Me.TrayIcon.ShowBalloonTip(1500, "XP Repair Pro", "Click here to begin using XP Repair Pro", ToolTipIcon.Info)
        End If
        If DDX.Registry.RegIntegerRead("Settings", "Transparency_Enabled", 0) = 1 Then
            ' The stored value is a percentage: 40 gives 0.4, while 10 gives 0.1 and is raised to
            ' the 0.15 floor so the window never becomes nearly invisible. The default of 100
            ' gives 1.0.
            Me.Opacity = DDX.Registry.RegIntegerRead("Settings", "Transparency_Value", 100) * 0.01
            If Me.Opacity < 0.15 Then
                Me.Opacity = 0.15
            End If
        End If
    End Sub
    ''' <summary>
    ''' Errors are ignored here, so a failed settings write does not stop the others or block
    ''' closing.
    ''' </summary>
    Private Sub start_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        On Error Resume Next
        Dim TheState As Integer
        ' ForceClose is a one-shot bypass. When it is set, the handler clears it and returns
        ' without asking and without saving placement.
        If ForceClose = False Then
            If DDX.Registry.RegIntegerRead("Settings", "Confirm_Exit", 1) = 1 Then
                ' The prompt is skipped during Windows shutdown so the dialog cannot hold up the
                ' session ending, and it is also skipped when Confirm_Exit is 0.
                If e.CloseReason <> CloseReason.WindowsShutDown Then
                    Select Case ddxMsg.DisplayLocal("   Are you sure you want to exit the Control Center?", "Confirm Exit", ddxMsg.DDXButtons.YesNoCancel, DDX.Common.GetFileImage("res_question_32x32"), MessageBoxDefaultButton.Button1, "Exit Now", "Cancel", "OK")
                        Case DialogResult.Yes

                        ' Any answer other than Yes, including closing the dialog, cancels the
                        ' close and leaves the form open.
                        Case Else
                            e.Cancel = True
                            Exit Sub
                    End Select
                End If
            End If
        Else
            ForceClose = False
            Exit Sub
        End If

        ' The form is returned to Normal before its bounds are read, so the saved size and
        ' position are the restored window's bounds. A maximised form stores 2 so it reopens
        ' maximised, and a minimised form stores 0 and is made visible first, since it may be
        ' hidden in the tray.
        Select Case Me.WindowState
            Case FormWindowState.Maximized
                TheState = Me.WindowState
                Me.WindowState = FormWindowState.Normal
                Exit Select
            Case FormWindowState.Minimized
                Me.Visible = True
                TheState = 0
                Me.WindowState = FormWindowState.Normal
            Case FormWindowState.Normal
                TheState = 0
        End Select

        ' Pumps pending messages so the state change above is applied before Height, Width, Left
        ' and Top are read.
        Application.DoEvents()
        DDX.Registry.RegIntegerWrite("Main", "State", TheState)
        DDX.Registry.RegIntegerWrite("Main", "Height", Me.Height)
        DDX.Registry.RegIntegerWrite("Main", "Width", Me.Width)
        DDX.Registry.RegIntegerWrite("Main", "X", Me.Left)
        DDX.Registry.RegIntegerWrite("Main", "Y", Me.Top)

    End Sub
    ''' <summary>
    ''' The licence checks run before the skins and the update check. The free tier relabels
    ''' registration items as upgrades, while the full tier hides them. If neither check is true,
    ''' the designer's captions stay.
    ''' </summary>
    Private Sub start_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If register.isREGISTEREDFree = True Then
            Me.BarButtonItem15.Caption = "Upgrade to Pro Edition"
            Me.BarButtonItem9.Caption = "Pro Edition Registration"
            Me.BarButtonItem12.Caption = "Upgrade to Pro Edition"
            Me.BarButtonItem31.Visibility = BarItemVisibility.Never 'turn off pro features
            Me.ToolStripMenuItem10.Text = "Pro Edition Registration"
            Me.LabelControl2.Text = "Free Edition License"
            Me.LinkLabel17.Text = "Upgrade to Pro"
            Me.Text = "XP Repair Pro  -  Free Edition License"
        ElseIf register.isREGISTEREDFull = True Then
            Me.BarButtonItem15.Visibility = BarItemVisibility.Never
            Me.BarButtonItem9.Visibility = BarItemVisibility.Never
            Me.BarButtonItem12.Visibility = BarItemVisibility.Never
            Me.BarButtonItem31.Visibility = BarItemVisibility.Never
            Me.ToolStripMenuItem10.Visible = False
            Me.ToolStripMenuItem6.Visible = False
            Me.LabelControl2.Visible = False
            Me.LinkLabel17.Text = "About"
            Me.Text = "XP Repair Pro"
        End If
        For Each sk As SkinContainer In SkinManager.Default.Skins
            ' GroupIndex 1 makes every skin item part of one radio group, and AllowAllUp False
            ' keeps one item checked. The skin name is kept in Tag for the shared handler.
            Dim bciSkin As New BarCheckItem(Me.BarManager1, False) With {.Tag = sk.SkinName, .Caption = sk.SkinName, .AllowAllUp = False, .GroupIndex = 1}
            Me.BarSubItem5.AddItem(bciSkin)
            ' The saved skin, or iMaginary when none is stored, is applied and checked here. The
            ' handler is attached only afterwards, so this initial check does not write the
            ' setting back.
            If (DDX.Registry.RegStringRead("Main", "Skin", "iMaginary") = sk.SkinName) Then
                Me.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(sk.SkinName)
                bciSkin.Checked = True
            End If
            AddHandler bciSkin.CheckedChanged, AddressOf Me.BarCheckItem13_CheckedChanged
        Next
        Me.Icon = CType(My.Resources._7_fix_x64.Clone, System.Drawing.Icon)


        ' Auto-checking is on unless autocheck is 0. Any exception from the check is swallowed, so
        ' startup continues to SetMainFormSizePosition.
        If DDX.Registry.RegIntegerRead("updater", "autocheck", 1) = 1 Then
            Try
                ' Hours since the last check are the difference in Unix seconds divided by 3600.
                ' For example, 90000 seconds gives 25 hours, which passes the daily threshold. A
                ' missing lastcheck defaults to now, giving 0 hours.
                Dim intLastCheck As Long = Val((DDX.Common.UNIX_Timestamp(Date.Now) - DDX.Registry.RegIntegerRead("updater", "lastcheck", DDX.Common.UNIX_Timestamp(Date.Now))) / 60 / 60) ' calculate hours
                ' Interval 0 checks on every launch, and 1 to 4 require more than 23, 167, 336 or
                ' 720 elapsed hours (about a day, a week, two weeks and a month). Any other value
                ' never checks.
                Select Case DDX.Registry.RegIntegerRead("updater", "interval", 2)
                    Case 0
                        ' When the updater returns KillApp.True, End stops the process at once,
                        ' without FormClosing running or placement being saved.
                        If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary"), "/silent") = checkupdates.KillApp.True Then
                            End
                        End If
                    Case 1
                        If intLastCheck > 23 Then
                            If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary"), "/silent") = checkupdates.KillApp.True Then
                                End
                            End If
                        End If
                    Case 2
                        If intLastCheck > 167 Then
                            If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary"), "/silent") = checkupdates.KillApp.True Then
                                End
                            End If
                        End If
                    Case 3
                        If intLastCheck > 336 Then
                            If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary"), "/silent") = checkupdates.KillApp.True Then
                                End
                            End If
                        End If
                    Case 4
                        If intLastCheck > 720 Then
                            If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary"), "/silent") = checkupdates.KillApp.True Then
                                End
                            End If
                        End If
                End Select
            Catch ex As Exception

            End Try

        End If

        SetMainFormSizePosition()
    End Sub
    ''' <summary>
    ''' Writes a default set of settings. Firstloadsize 0 together with X 0 means the next start
    ''' centres the window through SetMainFormSizePosition, and State 0 opens it normal.
    ''' </summary>
    Sub LoadDefaults()
        DDX.Registry.RegIntegerWrite("Settings", "Tray_HideTaskbarMin", 1)
        DDX.Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", 0)
        DDX.Registry.RegIntegerWrite("Main", "StartWithWindows", 1)
        DDX.Registry.RegIntegerWrite("Main", "Compacted", 0)
        DDX.Registry.RegIntegerWrite("Main", "AlwaysonTop", 0)
        DDX.Registry.RegIntegerWrite("Settings", "Confirm_Exit", 1)
        DDX.Registry.RegIntegerWrite("Main", "XY", 1)

        ' The first-load marker key includes the version string, so each version gets a marker of
        ' its own.
        DDX.Registry.RegIntegerWrite("Main", "FirstLoad_" & DDX.Common.AppVersion, 1)
        DDX.Registry.RegIntegerWrite("Main", "Height", 487)
        DDX.Registry.RegIntegerWrite("Main", "Firstloadsize", 0)
        DDX.Registry.RegIntegerWrite("Main", "Width", 669)

        DDX.Registry.RegIntegerWrite("Main", "State", 0)
        DDX.Registry.RegIntegerWrite("Main", "Remember", 1)
        DDX.Registry.RegIntegerWrite("Main", "X", 0)
        DDX.Registry.RegIntegerWrite("Main", "Y", 0)
    End Sub
    ''' <summary>
    ''' Every generated skin item is routed here as well. The skin name comes from the sender's Tag
    ''' through late binding, so the skin is applied and saved in one step.
    ''' </summary>
    Private Sub BarCheckItem13_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem13.CheckedChanged
        Me.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(sender.Tag)
        DDX.Registry.RegStringWrite("Main", "Skin", sender.Tag)
    End Sub
    Private Sub TrayIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseClick
        ' A left click on a visible window raises it by setting TopMost briefly, then restores the
        ' saved AlwaysonTop value so the window is not left pinned.
        If Me.WindowState <> FormWindowState.Minimized Then
            Select Case e.Button
                Case MouseButtons.Left
                    Me.TopMost = True
                    Me.TopMost = CBool(DDX.Registry.RegIntegerRead("Main", "AlwaysonTop", 0))
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Toggles between minimised and restored. On restore, the form is made visible again only if a
    ''' tray option hid it, and its taskbar entry comes back only under Tray_HideTaskbarMin.
    ''' TrayMenu_01_Click repeats this logic, so the two should change together.
    ''' </summary>
    Private Sub TrayIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        Select Case e.Button
            Case MouseButtons.Left
                If Me.WindowState = FormWindowState.Minimized Then
                    Dim lngHideWhenMin As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0)
                    If lngHideWhenMin = 1 Then
                        Me.Visible = True
                        Me.ShowInTaskbar = True
                    Else
                        Dim lngHideAlwaysHide As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0)
                        If lngHideAlwaysHide = 1 Then
                            Me.Visible = True
                            Me.ShowInTaskbar = False
                        End If
                    End If
                    Me.WindowState = FormWindowState.Normal
                ElseIf (Me.WindowState = FormWindowState.Normal) Or (Me.WindowState = FormWindowState.Maximized) Then
                    ' Minimising first also fires start_Resize, which applies the same hiding
                    ' rules.
                    Me.WindowState = FormWindowState.Minimized
                    Dim lngHideWhenMin As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0)
                    If lngHideWhenMin = 1 Then
                        Me.Visible = False
                        Me.ShowInTaskbar = False
                    Else
                        Dim lngHideAlwaysHide As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0)
                        If lngHideAlwaysHide = 1 Then
                            Me.Visible = False
                            Me.ShowInTaskbar = False
                        End If
                    End If
                End If
        End Select
    End Sub
    Private Sub TrayIcon_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDown
        Select Case e.Button
            Case MouseButtons.Right

            Case MouseButtons.Left

        End Select
    End Sub
    ''' <summary>
    ''' Turning snapping on sets mSnapOffset to 30, and off sets it to 0. The stored SnapToEdges
    ''' value is what SetMainFormSizePosition reads at the next launch.
    ''' </summary>
    Private Sub BarCheckItem7_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem7.CheckedChanged
        Select Case BarCheckItem7.Checked
            Case False
                mSnapOffset = 0
                DDX.Registry.RegIntegerWrite("Main", "SnapToEdges", 0)
            Case True
                mSnapOffset = 30
                DDX.Registry.RegIntegerWrite("Main", "SnapToEdges", 1)
        End Select
    End Sub
    Private Sub BarCheckItem8_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem8.CheckedChanged
        Me.TopMost = Me.BarCheckItem8.Checked
        ' The flag is read back through CBool, so any nonzero stored value counts as on.
        DDX.Registry.RegIntegerWrite("Main", "AlwaysonTop", Me.BarCheckItem8.Checked)
    End Sub
    ''' <summary>
    ''' Always-hide and hide-when-minimised are kept exclusive in storage: changing this item resets
    ''' Tray_HideTaskbarMin to 0. Unchecking restores the taskbar entry only when the other item is
    ''' also unchecked.
    ''' </summary>
    Private Sub BarCheckItem17_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem17.CheckedChanged
        Select Case BarCheckItem17.Checked
            Case False
                If BarCheckItem18.Checked = False Then
                    Me.ShowInTaskbar = True
                End If
            Case True
                Me.ShowInTaskbar = False
        End Select
        DDX.Registry.RegIntegerWrite("Settings", "Tray_HideTaskbarMin", 0)
        DDX.Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", Me.BarCheckItem17.Checked)
    End Sub
    ''' <summary>
    ''' Hide-when-minimised keeps the taskbar entry while the window is open, so checking it shows
    ''' the entry. Changing this item resets Tray_AlwaysHideTaskbar to 0.
    ''' </summary>
    Private Sub BarCheckItem18_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem18.CheckedChanged
        Select Case BarCheckItem18.Checked
            Case False
                If BarCheckItem17.Checked = False Then
                    Me.ShowInTaskbar = True
                End If
            Case True
                Me.ShowInTaskbar = True
        End Select
        DDX.Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", 0)
        DDX.Registry.RegIntegerWrite("Settings", "Tray_HideTaskbarMin", Me.BarCheckItem18.Checked)
    End Sub
    Private Sub start_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub
    ''' <summary>
    ''' Also runs when the window is minimised from the tray. The tray menu caption is switched to
    ''' the action that applies now.
    ''' </summary>
    Private Sub start_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then

            Me.TrayMenu_01.Text = "Restore Control Center"
            Dim lngHideWhenMin As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0)
            If lngHideWhenMin = 1 Then
                ' The form is hidden and pending messages are processed before ShowInTaskbar is
                ' cleared, so the taskbar change happens on a window that is already hidden.
                Me.Visible = False
                Application.DoEvents()
                Me.ShowInTaskbar = False

            Else
                Dim lngHideAlwaysHide As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0)
                If lngHideAlwaysHide = 1 Then
                    Me.Visible = False
                    Application.DoEvents()
                    Me.ShowInTaskbar = False

                End If
            End If
        Else
            Me.TrayMenu_01.Text = "Minimize Control Center"
        End If
    End Sub
    Private Sub BarButtonItem15_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        frm_about.DisplayAbout(New frm_about)
    End Sub
    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        frm_about.DisplayAbout(New frm_about)
    End Sub
    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Runs the updater without the silent argument. If it reports that the app should close,
        ' End terminates immediately.
        If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary")) = checkupdates.KillApp.True Then
            End
        End If
    End Sub
    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        DDX.Common.BrowseTo(DDX.Common.Domain("register"), "", True)
    End Sub
    ''' <summary>
    ''' The settings dialog opens with the current skin, and AfterSettings then reapplies the values
    ''' it may have changed.
    ''' </summary>
    Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        settings.DisplaySettings(Me.DefaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        AfterSettings()
    End Sub
    ''' <summary>
    ''' Reapplies tray, taskbar and opacity settings after the settings dialog closes.
    ''' </summary>
    Private Sub AfterSettings()
        ' Without a tray icon there is nothing to restore a hidden window from, so both
        ' taskbar-hiding items are disabled.
        If DDX.Registry.RegIntegerRead("Settings", "Tray_DisplayIcon", 1) = 0 Then
            TrayIcon.Visible = False
            Me.BarCheckItem17.Enabled = False
            Me.BarCheckItem18.Enabled = False
        Else
            TrayIcon.Visible = True
            Me.BarCheckItem17.Enabled = True
            Me.BarCheckItem18.Enabled = True
        End If

        If DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0) = 0 Then
            Me.ShowInTaskbar = True
        Else
            ' Returning here leaves the minimised-state and opacity steps below unapplied.
            Me.ShowInTaskbar = False
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then
            If DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0) = 0 Then
                Me.ShowInTaskbar = True
            Else
                Me.ShowInTaskbar = False
                Exit Sub
            End If
        End If

        ' Uses the same percentage-and-floor rule as at startup, and a disabled setting resets the
        ' form to fully opaque.
        If DDX.Registry.RegIntegerRead("Settings", "Transparency_Enabled", 0) = 1 Then
            Me.Opacity = DDX.Registry.RegIntegerRead("Settings", "Transparency_Value", 100) * 0.01
            If Me.Opacity < 0.15 Then
                Me.Opacity = 0.15
            End If
        Else
            Me.Opacity = 1.0
        End If

    End Sub
    Private Sub BarButtonItem2_ItemClick_1(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        DDX.Common.BrowseTo(DDX.Common.Domain(""), "", True)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        DDX.Common.BrowseTo(DDX.Common.Domain("support"), "", True)
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        DDX.Common.BrowseTo(DDX.Common.Domain("support"), "", True)
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        DDX.Common.BrowseTo(DDX.Common.Domain(""), "", True)
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        frm_about.DisplayAbout(New frm_about)
    End Sub
    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        DDX.Common.BrowseTo(DDX.Common.Domain(""), "", True)
    End Sub
    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        frm_about.DisplayAbout(New frm_about)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Mirrors the tray double-click toggle, so a change to either should be made in both.
    ''' </summary>
    Private Sub TrayMenu_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrayMenu_01.Click

        If Me.WindowState = FormWindowState.Minimized Then
            Dim lngHideWhenMin As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0)
            If lngHideWhenMin = 1 Then
                Me.Visible = True
                Me.ShowInTaskbar = True
            Else
                Dim lngHideAlwaysHide As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0)
                If lngHideAlwaysHide = 1 Then
                    Me.Visible = True
                    Me.ShowInTaskbar = False
                End If
            End If
            Me.WindowState = FormWindowState.Normal
        ElseIf (Me.WindowState = FormWindowState.Normal) Or (Me.WindowState = FormWindowState.Maximized) Then
            ' Setting Minimized fires start_Resize before the tray rules below run again.
            Me.WindowState = FormWindowState.Minimized
            Dim lngHideWhenMin As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0)
            If lngHideWhenMin = 1 Then
                Me.Visible = False
                Me.ShowInTaskbar = False
            Else
                Dim lngHideAlwaysHide As Long = DDX.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0)
                If lngHideAlwaysHide = 1 Then
                    Me.Visible = False
                    Me.ShowInTaskbar = False
                End If
            End If
        End If
    End Sub
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' Uses the same interactive updater call as BarButtonItem4, ending the process when the
        ' updater asks for it.
        If checkupdates.DisplayUpdater(DDX.Registry.RegStringRead("Main", "Skin", "iMaginary")) = checkupdates.KillApp.True Then
            End
        End If
    End Sub
End Class
