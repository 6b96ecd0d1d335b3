Imports DevExpress.XtraBars
Imports BradeLor
Imports BradeLor.VALDETIA

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Startup"

    Private Sub ApplyStoredSettings()
        LoadToolbarGlyphs()
        Me.TrayIcon.Icon = Me.Icon
        Me.VersionLabel.Text = ImageResources2.mz & Common.myVER()
        Me.PinCheckItem.Checked = CBool(Registry.RegIntegerRead(ImageResources2.nb, ImageResources2.nd, 0))
        If Me.PinCheckItem.Checked = True Then
            Me.WebsiteLink.Text = ImageResources2.ne
            Me.PinCheckItem.Caption = ImageResources2.ng
            Me.PinCheckItem.Checked = True
        End If
        ' When this value is 1, the saved position and state are ignored, the form is centred and
        ' a stored value is written back as 0.
        If Registry.RegIntegerRead(ImageResources2.ni, ImageResources2.nk, 0) <> 1 Then
            ' A stored X of 0 counts as no saved position, so a window saved exactly at the left
            ' edge opens centred.
            If Registry.RegIntegerRead(ImageResources2.nm, "X", 0) = 0 Then
                Me.StartPosition = FormStartPosition.CenterScreen
                Me.Left = Me.Left + (Me.Width / 2) - (Me.Width / 2)
                Me.Top = Me.Top + (Me.Height / 2) - (Me.Height / 2)
            Else
                Me.Left = CInt(Registry.RegIntegerRead(ImageResources2.ᠳᙂ, "X", 0))
                Me.Top = CInt(Registry.RegIntegerRead(ImageResources2.np, "Y", 0))
            End If
            ' The integer maps onto FormWindowState: 0 Normal, 1 Minimized, 2 Maximized.
            Me.WindowState = CInt(Registry.RegIntegerRead(ImageResources2.nr, ImageResources2.ns, 0))
        Else
            Me.StartPosition = FormStartPosition.CenterScreen
            Registry.RegIntegerWrite(ImageResources2.ᠡᙂ, ImageResources2.ᠣᙂ, 0)
        End If
        '------------------------- Starts loading settings ------------------
        Me.TopMost = CBool(Registry.RegIntegerRead(ImageResources2.ᠥᙂ, ImageResources2.ᠧᙂ, 0))
        Me.WrapTextItem.Checked = CBool(Registry.RegIntegerRead(ImageResources2.ᠩᙂ, ImageResources2.ᠫᙂ, 0))
        If Registry.RegIntegerRead(ImageResources2.ᠭᙂ, ImageResources2.ᠯᙂ, 0) = 1 Then
            Me.ShowInTaskbar = False
            Me.ShowGridItem.Checked = True
        Else
            Me.ShowInTaskbar = True
        End If
        If Registry.RegIntegerRead(ImageResources2.ᠱᙂ, ImageResources2.ᡵᙂ, 0) = 1 Then
            Me.LockLayoutItem.Checked = True
        End If
        ' The default of 1 leaves this item checked unless 0 has been stored.
        If Registry.RegIntegerRead(ImageResources2.ᡃᙂ, ImageResources2.ᡅᙂ, 1) = 1 Then Me.ShowStatusItem.Checked = True
        Me.MainBar.Visible = True
        If Registry.RegIntegerRead(ImageResources2.ᡇᙂ, ImageResources2.ᡉᙂ, 0) = 1 Then
            ' Starting minimised shows a 1.5 second balloon from the tray icon.
            Me.WindowState = FormWindowState.Minimized
            Me.TrayIcon.ShowBalloonTip(1500, ImageResources2.ᡋᙂ, ImageResources2.ᡍᙂ, ToolTipIcon.Info)
        End If
        If Registry.RegIntegerRead(ImageResources2.ᡏᙂ, ImageResources2.ᡑᙂ, 0) = 1 Then
            ' Opacity is stored as a percentage: 40 becomes 0.40. Values below 15 are raised to
            ' 0.15, so 5 gives 0.15 and the window never becomes nearly invisible.
            Me.Opacity = Registry.RegIntegerRead(ImageResources2.ᡓᙂ, ImageResources2.ᡕᙂ, 100) * 0.01
            If Me.Opacity < 0.15 Then Me.Opacity = 0.15
        End If
    End Sub

    Private Sub OnFormClosingSaveState(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With On Error Resume Next, a failing registry write is skipped, and the close is never
        ' blocked by it.
        On Error Resume Next
        Dim savedState As Integer
        ' When SuppressCloseConfirm is set, this close skips both the prompt and the state saving.
        ' The flag is cleared, so it applies to one close only.
        If SuppressCloseConfirm = False Then
            If Registry.RegIntegerRead(ImageResources2.ᡗᙂ, ImageResources2.ᡳᙂ, 1) = 1 Then
                ' No confirmation is shown during a Windows shutdown, so the dialog cannot hold up
                ' the shutdown.
                If e.CloseReason <> CloseReason.WindowsShutDown Then
                    ' Only Yes lets the close go ahead. Any other answer cancels it and nothing is
                    ' saved.
                    Select Case ddxMsg.DisplayLocal(ImageResources2.ᡛᙂ, ImageResources2.ᡝᙂ, 1, Common.GetFileImage(ImageResources2.ᡟᙂ), MessageBoxDefaultButton.Button1, ImageResources2.ᡡᙂ, ImageResources2.ᡣᙂ, ImageResources2.ᡥᙂ)
                        Case Windows.Forms.DialogResult.Yes
                        Case Else
                            e.Cancel = True
                            Exit Sub
                    End Select
                End If
            End If
        Else
            SuppressCloseConfirm = False
            Exit Sub
        End If
        ' The window is put back to Normal before its bounds are read, so the saved height, width
        ' and position are the normal bounds rather than maximised or minimised ones. Maximised is
        ' still remembered as the saved state. Minimised is saved as Normal.
        Select Case Me.WindowState
            Case Is = FormWindowState.Maximized
                savedState = Me.WindowState
                Me.WindowState = FormWindowState.Normal
            Case Is = FormWindowState.Minimized
                Me.Visible = True
                savedState = FormWindowState.Normal
                Me.WindowState = FormWindowState.Normal
            Case Is = FormWindowState.Normal
                savedState = FormWindowState.Normal
        End Select
        ' Lets the state change take effect before Height, Width, Left and Top are read.
        Application.DoEvents()
        Registry.RegIntegerWrite(ImageResources2.ᡧᙂ, ImageResources2.ᡩᙂ, savedState)
        Registry.RegIntegerWrite(ImageResources2.ᡫᙂ, ImageResources2.ᡭᙂ, Me.Height)
        Registry.RegIntegerWrite(ImageResources2.ᡯᙂ, ImageResources2.ᡱᙂ, Me.Width)
        Registry.RegIntegerWrite(ImageResources2.ᢵᙂ, "x", Me.Left)
        Registry.RegIntegerWrite(ImageResources2.ᢃᙂ, "y", Me.Top)

    End Sub

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If LicenseChecker.IsLiteEdition() Then
            Me.ExitButton.Caption = ImageResources2.nv
            Me.ImportButton.Caption = ImageResources2.ᢇᙂ
            Me.ApplyButton.Caption = ImageResources2.ᢉᙂ
            Me.ItemClickButton.Visibility = BarItemVisibility.Never
            Me.ThirdMenuItem.Text = ImageResources2.ᢋᙂ
            Me.CopyrightLabel.Text = ImageResources2.ᢍᙂ
            Me.ManualLink.Text = ImageResources2.ᢏᙂ
            Me.Text = ImageResources2.ᢑᙂ
        ElseIf LicenseChecker.IsFreeEdition() Then
            Me.ExitButton.Visibility = BarItemVisibility.Never
            Me.ImportButton.Visibility = BarItemVisibility.Never
            Me.ApplyButton.Visibility = BarItemVisibility.Never
            Me.ItemClickButton.Visibility = BarItemVisibility.Never
            Me.ThirdMenuItem.Visible = False
            Me.FourthMenuItem.Visible = False
            Me.CopyrightLabel.Visible = False
            Me.ManualLink.Text = ImageResources2.ᢓᙂ
            Me.Text = ImageResources2.ᢕᙂ
        End If
        For Each i As DevExpress.Skins.SkinContainer In DevExpress.Skins.SkinManager.Default.Skins
            ' One check item is created per installed skin. GroupIndex 1 with AllowAllUp False
            ' makes them act as radio items, so exactly one stays checked.
            Dim item As New DevExpress.XtraBars.BarCheckItem(Me.MainBarManager, False)
            item.Tag = i.SkinName
            item.Caption = i.SkinName
            item.AllowAllUp = False
            item.GroupIndex = 1
            Me.ToolsMenu.AddItem(item)
            ' The third argument is the skin used when nothing is stored yet.
            If Registry.RegStringRead(ImageResources2.ᢗᙂ, ImageResources2.ᢳᙂ, ImageResources2.ᢛᙂ) = i.SkinName Then
                Me.LookAndFeel.LookAndFeel.SetSkinStyle(i.SkinName)
                item.Checked = True
            End If
            ' The handler is attached only after the stored skin has been checked, so restoring it
            ' at load does not write it back to the registry.
            AddHandler item.CheckedChanged, AddressOf OnSkinItemClick
        Next
        ' The icon is set before ApplyStoredSettings, which copies it to the tray icon.
        Me.Icon = ImageResources.tg.Clone
        If Registry.RegIntegerRead(ImageResources2.ᢝᙂ, ImageResources2.ᢟᙂ, 1) = 1 Then
            'Updater
            Dim s As Long
            ' Any exception in the update check is swallowed so that startup still reaches
            ' ApplyStoredSettings.
            Try
                ' Hours since the last stored check time: seconds difference / 60 / 60. For
                ' example, 90000 seconds gives 25 hours, which passes the daily test below. When
                ' no time is stored, the default is the current time, so the result is 0 and no
                ' scheduled check fires.
                s = CLng(Val(((Common.UNIX_Timestamp(Date.Now) - Registry.RegIntegerRead(ImageResources2.ᢡᙂ, ImageResources2.ᢣᙂ, CLng(Common.UNIX_Timestamp(Date.Now)))) / 60 / 60)))
                Dim t As Long
                t = Registry.RegIntegerRead(ImageResources2.ᢥᙂ, ImageResources2.ᢧᙂ, 2)
                ' Only schedule values 0 to 4 are acted on. Any other stored value skips the
                ' update check without an error.
                If t > -1 AndAlso t <= 4 Then
                    Select Case t
                        Case 0 'Always check For updates
                            ' A result of 1 from the updater ends the process at once with End.
                            ' FormClosing does not run on that path, so the window state is not
                            ' saved.
                            If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.nw, ImageResources2.ny, ImageResources2.oa)) = 1 Then
                                End
                            End If
                        Case 1 'Check For updates once a day
                            ' More than 23 whole hours, about one day (24).
                            If s > 23 Then
                                If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.ob, ImageResources2.ᢱᙂ, ImageResources2.ᣵᙂ)) = 1 Then
                                    End
                                End If
                            End If
                        Case 2 'Check For updates once a week
                            ' More than 167 hours, about one week (7 x 24 = 168).
                            If s > 167 Then
                                If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.ᣃᙂ, ImageResources2.ᣅᙂ, ImageResources2.ᣇᙂ)) = 1 Then
                                    End
                                End If
                            End If
                        Case 3 'Check for updates Each two weeks
                            ' About two weeks (14 x 24 = 336).
                            If s > 336 Then
                                If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.ᣉᙂ, ImageResources2.ᣋᙂ, ImageResources2.ᣍᙂ)) = 1 Then
                                    End
                                End If
                            End If
                        Case 4 'Check for updates Each month
                            ' About thirty days (30 x 24 = 720).
                            If s > 720 Then
                                If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.ᣏᙂ, ImageResources2.ᣑᙂ, ImageResources2.ᣓᙂ)) = 1 Then
                                    End
                                End If
                            End If
                        Case Else
                            'User has setup something wrong
                    End Select
                End If
            Catch ex As Exception
            End Try
        End If
        ' Stored window settings are applied last, after the edition changes, the skin and the
        ' update check.
        ApplyStoredSettings()
    End Sub
    ''' <summary>
    ''' Writes the default options under "Main". The first-load key includes the version, so each
    ''' version has its own first-load flag. The default size is 669 x 487.
    ''' </summary>
    Public Sub WriteDefaultSettings()
        Registry.RegIntegerWrite("Main", "Hidetaskbarmin", 1)
        Registry.RegIntegerWrite("Main", "Alwayshidetaskbar", 0)
        Registry.RegIntegerWrite("Main", "StartWithWindows", 1)
        Registry.RegIntegerWrite("Main", "Compacted", 0)
        Registry.RegIntegerWrite("Main", "AlwaysonTop", 0)
        Registry.RegIntegerWrite("Main", "ConfirmExit", 1)
        Registry.RegIntegerWrite("Main", "XY", 1)
        ' The version is part of the key name, so a new version starts with its own flag.
        Registry.RegIntegerWrite("Main", "FirstLoad_" & Common.myVER(), 1)
        Registry.RegIntegerWrite("Main", "Height", 487)
        Registry.RegIntegerWrite("Main", "FirstLoadSize", 0)     'Loads with whatever size was when you closed the app
        Registry.RegIntegerWrite("Main", "Width", 669)
        Registry.RegIntegerWrite("Main", "State", 0)     'Loads as normal
        Registry.RegIntegerWrite("Main", "Remember", 1)     'Remembers all settings
        Registry.RegIntegerWrite("Main", "X", 0)
        Registry.RegIntegerWrite("Main", "Y", 0)
    End Sub
    Private Sub OnSkinItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DefaultSkinItem.CheckedChanged
        ' The skin name is read from the sender by property name, so this handler works for any
        ' bar item that raised the event.
        Me.LookAndFeel.LookAndFeel.SetSkinStyle(CStr(CallByName(sender, ImageResources2.ᣕᙂ, CallType.Get)))
        Registry.RegStringWrite(ImageResources2.ᣗᙂ, ImageResources2.ᣳᙂ, CallByName(sender, ImageResources2.ᣛᙂ, CallType.Get))
    End Sub
    Private Sub OnMouseRefreshTopMost(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseClick
        If Me.WindowState <> FormWindowState.Minimized Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Setting TopMost to True and then back to the stored value brings the window to
                ' the front on a tray click without changing the always-on-top setting.
                Me.TopMost = True
                Me.TopMost = CBool(Registry.RegIntegerRead(ImageResources2.ᣝᙂ, ImageResources2.ᣟᙂ, 0))
            End If
        End If
    End Sub
    ''' <summary>
    ''' A double-click toggles the window. On restore, the first flag shows it with a taskbar button
    ''' and the second without one. On minimise, either flag hides the window entirely.
    ''' </summary>
    Private Sub OnTrayIconClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Me.WindowState = FormWindowState.Minimized Then
                Select Case Registry.RegIntegerRead(ImageResources2.ᣡᙂ, ImageResources2.ᣣᙂ, 0)
                    Case 1
                        Me.Visible = True
                        Me.ShowInTaskbar = True
                    Case Else
                        Select Case Registry.RegIntegerRead(ImageResources2.ᣥᙂ, ImageResources2.ᣧᙂ, 0)
                            Case 1
                                Me.Visible = True
                                Me.ShowInTaskbar = False
                        End Select
                End Select
                Me.WindowState = FormWindowState.Normal
            ElseIf Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Minimized
                Select Case Registry.RegIntegerRead(ImageResources2.ᣩᙂ, ImageResources2.ᣫᙂ, 0)
                    Case 1
                        Me.Visible = False
                        Me.ShowInTaskbar = False
                        Exit Sub
                End Select
                Select Case Registry.RegIntegerRead(ImageResources2.ᣭᙂ, ImageResources2.ᣯᙂ, 0)
                    Case 1
                        Me.Visible = False
                        Me.ShowInTaskbar = False
                        Exit Sub
                End Select
            End If
        End If
    End Sub
    Private Sub OnTrayIconRightClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDown
        Select Case e.Button
            Case Is = MouseButtons.Left
                Exit Sub
            Case Is = MouseButtons.Right
                Exit Sub
        End Select
    End Sub
    Private Sub OnAutoHideItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowStatusItem.CheckedChanged
        Select Case Me.ShowStatusItem.Checked
            Case False
                ' The auto-hide delay is 0 when the item is unchecked and 30 when checked. The
                ' field starts at 5 until this handler runs.
                AutoHideDelay = 0
                Registry.RegIntegerWrite(ImageResources2.ᣱᙂ, ImageResources2.od, 0)
            Case True
                AutoHideDelay = 30
                Registry.RegIntegerWrite(ImageResources2.ᤃᙂ, ImageResources2.ᤅᙂ, 1)
        End Select
    End Sub
    Private Sub OnAlwaysOnTopClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles WrapTextItem.CheckedChanged
        Me.TopMost = Me.WrapTextItem.Checked
        Registry.RegIntegerWrite(ImageResources2.ᤇᙂ, ImageResources2.ᤉᙂ, Me.WrapTextItem.Checked)
    End Sub
    Private Sub OnHideTaskbarClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowGridItem.CheckedChanged
        Select Case Me.ShowGridItem.Checked
            Case False
                ' The taskbar button is shown again only when the other taskbar item is also
                ' unchecked.
                If Me.LockLayoutItem.Checked = False Then
                    Me.ShowInTaskbar = True
                End If
            Case True
                Me.ShowInTaskbar = False
        End Select
        Registry.RegIntegerWrite(ImageResources2.ᤋᙂ, ImageResources2.ᤍᙂ, 0)
        Registry.RegIntegerWrite(ImageResources2.ᤏᙂ, ImageResources2.ᤑᙂ, Me.ShowGridItem.Checked)
    End Sub
    Private Sub OnShowTaskbarClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles LockLayoutItem.CheckedChanged
        Select Case Me.LockLayoutItem.Checked
            Case False
                If Me.ShowGridItem.Checked = False Then
                    Me.ShowInTaskbar = True
                End If
            Case True
                Me.ShowInTaskbar = True
        End Select
        Registry.RegIntegerWrite(ImageResources2.ᤓᙂ, ImageResources2.ᤕᙂ, 0)
        Registry.RegIntegerWrite(ImageResources2.ᤗᙂ, ImageResources2.[of], Me.LockLayoutItem.Checked)
    End Sub
    Private Sub OnLocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
    End Sub
    ''' <summary>
    ''' Minimising changes the caption of the restore/minimise menu item and, if either flag is set,
    ''' hides the window to the tray.
    ''' </summary>
    Private Sub OnResizeUpdateTitle(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.SeventeenthMenuItem.Text = ImageResources2.ᤛᙂ
            Select Case Registry.RegIntegerRead(ImageResources2.ᤝᙂ, ImageResources2.oh, 0)
                Case 1
                    Me.Visible = False
                    ' Lets the hide finish before ShowInTaskbar is changed.
                    Application.DoEvents()
                    Me.ShowInTaskbar = False
                    Exit Sub
            End Select
            Select Case Registry.RegIntegerRead(ImageResources2.oj, ImageResources2.ol, 0)
                Case 1
                    Me.Visible = False
                    Application.DoEvents()
                    Me.ShowInTaskbar = False
                    Exit Sub
            End Select
        Else
            Me.SeventeenthMenuItem.Text = ImageResources2.oo
        End If
    End Sub
    Private Sub OnOpenOptionsFromMenu(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ExitButton.ItemClick
        OptionsForm.ShowDialog()
    End Sub
    Private Sub OnOpenOptionsFromToolbar(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ImportButton.ItemClick
        OptionsForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' As at startup, a result of 1 from the updater ends the process at once without saving state.
    ''' </summary>
    Private Sub OnCheckUpdatesClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles CheckUpdatesButton.ItemClick
        If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.oq, ImageResources2.ot, ImageResources2.ov)) = 1 Then
            End
        End If
    End Sub
    Private Sub OnOpenWebsiteClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ApplyButton.ItemClick
        Common.BrowseTo(Common.Domain(ImageResources2.ox), "", True)
    End Sub
    Private Sub OnSettingsChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SettingsButton.ItemClick
        BradeLor.settings.DisplaySettings(Me.LookAndFeel.LookAndFeel.ActiveSkinName)
        ' Re-applies tray, taskbar and opacity options that the settings dialog may have changed.
        RefreshVisibilityState()
    End Sub
    ''' <summary>
    ''' Re-reads display options after the settings dialog. When the tray icon is turned off, the
    ''' tray-related items are disabled with it.
    ''' </summary>
    Private Sub RefreshVisibilityState()
        If Registry.RegIntegerRead(ImageResources2.oz, ImageResources2.pb, 1) = 0 Then
            Me.TrayIcon.Visible = False
            Me.ShowGridItem.Enabled = False
            Me.LockLayoutItem.Enabled = False
        Else
            Me.TrayIcon.Visible = True
            Me.ShowGridItem.Enabled = True
            Me.LockLayoutItem.Enabled = True
        End If
        Select Case Registry.RegIntegerRead(ImageResources2.pd, ImageResources2.pf, 0)
            Case 0
                Me.ShowInTaskbar = True
            Case Else
                Me.ShowInTaskbar = False
                ' Leaving here also skips the opacity update below.
                Exit Sub
        End Select
        If Me.WindowState = FormWindowState.Minimized Then
            Select Case Registry.RegIntegerRead(ImageResources2.ph, ImageResources2.pj, 0)
                Case 0
                    Me.ShowInTaskbar = True
                Case Else
                    Me.ShowInTaskbar = False
                    Exit Sub
            End Select
        End If
        If Registry.RegIntegerRead(ImageResources2.pl, ImageResources2.pm, 0) = 1 Then
            Me.Opacity = Registry.RegIntegerRead(ImageResources2.po, ImageResources2.pq, 100) * 0.01
            If Me.Opacity < 0.15 Then Me.Opacity = 0.15
        Else
            ' With transparency off, the window is made fully opaque again.
            Me.Opacity = 1
        End If
    End Sub
    Private Sub OnOpenHomePageClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles HomePageButton.ItemClick
        Common.BrowseTo(Common.Domain(""), "", True)
    End Sub
    Private Sub OnOpenSupportPageClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SupportPageButton.ItemClick
        Common.BrowseTo(Common.Domain(ImageResources2.ᥑᙂ), "", True)
    End Sub
    Private Sub OnOpenForumClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForumMenuItem.Click
        Common.BrowseTo(Common.Domain(ImageResources2.ᥓᙂ), "", True)
    End Sub
    Private Sub OnOpenBlogClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlogMenuItem.Click
        Common.BrowseTo(Common.Domain(""), "", True)
    End Sub
    Private Sub OnOpenOptionsFromButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionsMenuItem.Click
        OptionsForm.ShowDialog()
    End Sub
    Private Sub OnOpenContactPageClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ContactPageButton.ItemClick
        Common.BrowseTo(Common.Domain(""), "", True)
    End Sub
    Private Sub OnOpenOptionsFromPanel(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles OptionsPanelButton.ItemClick
        OptionsForm.ShowDialog()
    End Sub
    Private Sub OnExitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' This runs the same restore/minimise toggle as the tray double-click.
    ''' </summary>
    Private Sub OnMinimizeToTrayResize(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeventeenthMenuItem.Click
        If Me.WindowState = FormWindowState.Minimized Then
            Select Case Registry.RegIntegerRead(ImageResources2.ᥕᙂ, ImageResources2.ᥗᙂ, 0)
                Case 1
                    Me.Visible = True
                    Me.ShowInTaskbar = True
                Case Else
                    Select Case Registry.RegIntegerRead(ImageResources2.ᥳᙂ, ImageResources2.ᥛᙂ, 0)
                        Case 1
                            Me.Visible = True
                            Me.ShowInTaskbar = False
                    End Select
            End Select
            Me.WindowState = FormWindowState.Normal
        ElseIf Me.WindowState = FormWindowState.Normal Or Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Minimized
            Select Case Registry.RegIntegerRead(ImageResources2.ᥝᙂ, ImageResources2.ᥟᙂ, 0)
                Case 1
                    Me.Visible = False
                    Me.ShowInTaskbar = False
                    Exit Sub
            End Select
            Select Case Registry.RegIntegerRead(ImageResources2.ᥡᙂ, ImageResources2.ᥣᙂ, 0)
                Case 1
                    Me.Visible = False
                    Me.ShowInTaskbar = False
                    Exit Sub
            End Select
        End If
    End Sub
    Private Sub OnCheckUpdatesNowClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FourthMenuItem.Click
        If BradeLor.checkupdates.DisplayUpdater(Registry.RegStringRead(ImageResources2.ᥥᙂ, ImageResources2.ᥧᙂ, ImageResources2.ᥩᙂ)) = 1 Then
            End
        End If
    End Sub
    Private Sub OnOpenOptionsFromLink(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdMenuItem.Click
        OptionsForm.ShowDialog()
    End Sub
    Private Sub OnOpenHelpClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click
        Common.LaunchHelpfile()
    End Sub
    Private Sub OnOpenHelpItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles HelpButton.ItemClick
        Common.LaunchHelpfile()
    End Sub
    Private Sub OnDisplaySettingsClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DisplaySettingsButton.ItemClick
        BradeLor.settings.DisplaySettings(Me.LookAndFeel.LookAndFeel.ActiveSkinName)
        RefreshVisibilityState()
    End Sub
    Private Sub OnDisplaySettingsMenuClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsMenuItem.Click
        BradeLor.settings.DisplaySettings(Me.LookAndFeel.LookAndFeel.ActiveSkinName)
        RefreshVisibilityState()
    End Sub
    Private Sub OnDisplaySettingsToolClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SettingsToolButton.ItemClick
        BradeLor.settings.DisplaySettings(Me.LookAndFeel.LookAndFeel.ActiveSkinName)
        RefreshVisibilityState()
    End Sub
    Private Sub OnExecuteFifthClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EleventhMenuItem.Click
        Registry.Execute(5, ImageResources2.ᥫᙂ)
    End Sub
    Private Sub OnExecuteFirstClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TwelfthMenuItem.Click
        Registry.Execute(1, ImageResources2.ᥭᙂ)
    End Sub
    Private Sub OnExecuteSecondClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirteenthMenuItem.Click
        Registry.Execute(2, ImageResources2.pt)
    End Sub
    Private Sub OnExecuteThirdClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FourteenthMenuItem.Click
        Registry.Execute(3, ImageResources2.ᥱᙂ)
    End Sub
    Private Sub OnExecuteFourthClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FifteenthMenuItem.Click
        Registry.Execute(4, ImageResources2.ᙵᙃ)
    End Sub
    Private Sub OnExecuteSixthClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SixteenthMenuItem.Click
        Registry.Execute(6, ImageResources2.ᙃᙃ)
    End Sub
    Private Sub OnExecuteSeventhClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Registry.Execute(7, ImageResources2.ᙅᙃ)
    End Sub

#End Region

    Public Sub New()
        ' Form skins must be enabled before InitializeComponent so that the skin also applies to
        ' the form frame.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
    End Sub

    Dim AutoHideDelay As Integer = 5

    Private Sub OnOpenUpgradePageClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ItemClickButton.ItemClick
        Common.BrowseTo(Common.Domain(ImageResources2.ᙇᙃ), "", True)
    End Sub
    Private Sub OnRestoreWindowClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TenthMenuItem.Click
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' False removes the panel background image. True sets it from the image resources.
    ''' </summary>
    Public Sub SetBackgroundImageVisible(ByVal InOut As Boolean)
        If InOut = False Then
            Me.FirstPanel.BackgroundImage = Nothing
        Else
            Me.FirstPanel.BackgroundImage = ImageResources.[to]
        End If
    End Sub
End Class
