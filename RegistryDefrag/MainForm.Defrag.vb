' Runs a registry analysis or defragmentation on a BackgroundWorker and keeps this form's progress
' view, tray icon and preferences in step with it. StartRun sets runDefrag before starting the
' worker, and the worker and the completion handler both read that flag. The worker passes updates
' back through ReportProgress, and OnBackgroundTaskProgress picks what to update by the type of
' UserState: an Integer for the volume count, a String for a volume name, or an engine progress
' record. OnFormLoad reads the ini file and My.Settings, and a minimize command-line switch makes
' it start an analysis at once and close the form when the run ends.
#Region "Imports"
Imports System.Security
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports udefrag_wrapper
Imports BradeLor
Imports DevExpress.XtraBars.Customization

#End Region
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Fields"
    Friend WithEvents ToolbarButton As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Made visible only when the license check in OnFormLoad fails, and hidden when it passes.
    ''' </summary>
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
#End Region

#Region "UI Wrappers"
    ''' <summary>
    ''' Volume names, worker error messages and the analysis summary all go to CountLabel through
    ''' this method.
    ''' </summary>
    Private Sub SetCaption(ByVal Status As String)
        CountLabel.Text = Status

    End Sub
    Private Sub ResetView(ByVal Defragging As Boolean)
        ResetViewCore(Defragging)
    End Sub
    ''' <summary>
    ''' Undoes StartRun's view: it hides the progress controls and restores the Analyze caption on
    ''' ConfirmButton. After a defrag it also shows the tray notice and may start the reboot
    ''' command.
    ''' </summary>
    Private Sub ResetViewCore(ByVal Defragging As Boolean)
        StatusItem.Caption = Constants.DefragDoneText
        pendingList.Clear()

        DetailLabel.Visible = False
        SubProgressBar.Visible = False
        MainProgressBar.Visible = False
        CountLabel.Visible = False
        VersionLabel.Visible = False
        TitleLabel3.Visible = False
        ProgressLabel.Visible = False
        CopyrightLabel.Visible = False
        WebsiteLabel.Visible = False
        ContentBrowser.Visible = False

        ' SetNodeCountMax writes Tag before it sets Maximum, so this saves the volume count of the
        ' last run even if setting Maximum failed.
        My.Settings.LastNodeCountMax = MainProgressBar.Tag
        If Defragging Then
            ' The balloon is requested with a 25000 ms timeout.
            TrayIcon.ShowBalloonTip(25000, Constants.NoticeTitle, Constants.NoticeShortText, ToolTipIcon.Info)
            ' Runs only after a defrag, and only when AutoSaveCheck is checked; that box mirrors
            ' the bar_main_settings_reboot setting.
            If AutoSaveCheck.Checked Then Process.Start(Constants.RebootCommand, Constants.RebootArguments)
        End If
        ConfirmButton.Text = Constants.AnalyzeCaption
        ConfirmButton.ForeColor = Color.MidnightBlue

    End Sub
    Private Sub SetLabelText(ByVal Files As String)
        ProgressLabel.Text = Files
    End Sub
    ''' <summary>
    ''' The parameter is not read. The label shows the _fileCount field, so a caller must set that
    ''' field first, as OnBackgroundTaskProgress does.
    ''' </summary>
    Private Sub ShowFileCount(ByVal Files As String)
        TitleLabel3.Text = DDX.Common.CommaInteger(_fileCount, 0)
    End Sub
    ''' <summary>
    ''' As with ShowFileCount, the parameter is ignored and _fragmentCount is shown, so that field
    ''' must be set beforehand.
    ''' </summary>
    Private Sub ShowFragmentCount(ByVal Folders As String)
        WebsiteLabel.Text = DDX.Common.CommaInteger(_fragmentCount, 0)
    End Sub
    ''' <summary>
    ''' Receives the volume count that the worker reports first. If an exception is thrown, the
    ''' method returns without rethrowing, and Tag may already hold the new value.
    ''' </summary>
    Private Sub SetNodeCountMax(ByVal CountMax As Integer)
        Try
            ' Tag keeps CountMax for the settings (ResetViewCore).
            MainProgressBar.Tag = CountMax
            MainProgressBar.Maximum = CountMax
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' StartRun sets SubProgressBar.Maximum to 100, so the engine percentage passed here maps
    ''' straight onto the bar.
    ''' </summary>
    Private Sub SetProgress(ByVal Value As Integer)
        SubProgressBar.Value = Value
    End Sub
    Private Sub SetProgressMaximum(ByVal Maximum As Integer)
        SubProgressBar.Maximum = Maximum
    End Sub

#End Region


    ''' <summary>
    ''' Returns a minimized window to Normal and sets hideOnClose. It also hides the tray icon so
    ''' the icon does not stay in the notification area after the form closes.
    ''' </summary>
    Private Sub OnFormClosedToTray(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
        hideOnClose = True
        TrayIcon.Visible = False
    End Sub

#Region "Registry UI"
    ''' <summary>
    ''' Has no declared return type, so it returns Object; callers convert the result with CStr.
    ''' </summary>
    Public Function ReadSetting(ByVal sSection As String, ByVal sKey As String)
        Return iniFile.GetKeyValue(sSection, sKey)
    End Function
    ''' <summary>
    ''' Booleans arrive as their string form and are stored as numbers. For example "True" is saved
    ''' as "1" and "False" as "0"; any other string is written unchanged.
    ''' </summary>
    Public Sub WriteSetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)
        If sValue = "False" Then sValue = 0
        If sValue = "True" Then sValue = 1
        iniFile.SetKeyValue(sSection, sKey, sValue)
    End Sub

#End Region

    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ini file must be loaded first, because the license check below reads it through
        ' ReadSetting.
        iniFile.Load(DDX.Functions.AppPath() & Constants.SettingsFileName, False)
        Dim StartupArgs() As String = Environment.GetCommandLineArgs

        ' Every argument is compared, including the program path at index 0, and a match anywhere
        ' turns on oneClickRun.
        For sa_counter As Integer = 0 To StartupArgs.Length - 1
            If StartupArgs(sa_counter) = Constants.CommandLineSwitchMinimize Then
                oneClickRun = True
            End If
        Next
        If oneClickRun Then
            ' ConfirmButton starts an analysis (StartRun(False)). Because oneClickRun is set,
            ' OnBackgroundTaskCompleted closes the form once the run ends.
            ConfirmButton.PerformClick()
            Me.ShowInTaskbar = False
            Me.WindowState = FormWindowState.Minimized
            ' A form shown after its Load would undo a Hide made here, so it hides once shown.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
        Else
            ' Leaves the loop when the license check passes, when the random draw is not 3 or 5,
            ' or when the dialog returns anything but OK. An OK result runs the license check
            ' again and may show the dialog again.
            While 1 = 1
                ' Both values come from the ini file: the AcceptedSubKey entry of the
                ' DeveloperSubKey section and the AcceptedSubKeyValue entry of the LicenseSubKey
                ' section.
                If LicenseValidator.IsValidLicense(CStr(ReadSetting(Constants.DeveloperSubKey, Constants.AcceptedSubKey)), CStr(ReadSetting(Constants.LicenseSubKey, Constants.AcceptedSubKeyValue))) Then
                    InfoLabel.Visible = False
                    HelpLink.Visible = False
                    CloseButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    OpenButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    SaveButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                    HelpMenuItem2.Visible = False
                    UpdateMenuItem2.Visible = False
                    BeforeExitSeparator.Visible = False
                    Me.Text = Constants.ProgramVersionTitle
                    Exit While
                Else
                    InfoLabel.Visible = True
                    HelpLink.Visible = True
                    CloseButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    OpenButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    SaveButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    HelpMenuItem2.Visible = True
                    UpdateMenuItem2.Visible = True
                    BeforeExitSeparator.Visible = True
                    Me.Text = Constants.ProgramName
                    ' The form is made visible during Load, before the modal dialog below may
                    ' open.
                    Me.Show()
                    Dim DonateRandom As Integer = DDX.Functions.GetRandom()
                    If DonateRandom = 3 Or DonateRandom = 5 Then
                        Dim frm_about_alert As New frm_about
                        Select Case frm_about_alert.ShowDialog()
                            ' This case has no statements, so control falls to the end of the loop
                            ' body and the license check runs again.
                            Case Windows.Forms.DialogResult.OK

                            Case Windows.Forms.DialogResult.Cancel
                                Exit While
                            Case Else
                                Exit While
                        End Select
                    Else
                        Exit While
                    End If
                End If
            End While
            Me.Icon = ImageResources.IconSmall
            TrayIcon.Icon = Me.Icon
            StatusLabel2.Text = Constants.AboutPrefix & DDX.Functions.AppVersion()


            ' An X of 0 is treated as no saved position, and the form is centred in the primary
            ' working area. Example: (1366 - 801) / 2 = 282.5, and the implicit Integer conversion
            ' rounds half to even, giving Left = 282.
            If My.Settings.form_position.X = 0 Then
                Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
                Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
            End If

            ' Each check item mirrors a My.Settings key despite its name: ShowToolbarItem is
            ' auto-analyze, ShowStatusBarItem is on-top, WordWrapItem is minimize-to-tray,
            ' ShowGridItem is start-minimized and AutoSaveCheck is reboot. The CheckedChanged
            ' handlers further down write these values back.
            ShowToolbarItem.Checked = My.Settings.bar_main_settings_autoanalyze
            ShowStatusBarItem.Checked = My.Settings.bar_main_settings_ontop
            WordWrapItem.Checked = My.Settings.bar_main_settings_mintotray
            ShowGridItem.Checked = My.Settings.bar_main_settings_startminimized
            AutoSaveCheck.Checked = My.Settings.bar_main_settings_reboot
            If ShowStatusBarItem.Checked Then Me.TopMost = True
            If ShowGridItem.Checked Then Me.WindowState = FormWindowState.Minimized

            TrayIcon.Icon = Me.Icon
            TrayIcon.Visible = True
            TrayIcon.Text = Constants.ProgramAliasUI
            ' Loads a local HTML page from the application folder into the embedded browser.
            ContentBrowser.Navigate(DDX.Functions.AppPath() & Constants.UiSummaryHtml)

            ' With auto-analyze set, an analysis starts as soon as the form finishes loading.
            If ShowToolbarItem.Checked Then ConfirmButton.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Switches between Minimized and Normal and keeps LogMenuItem's caption matching, because
    ''' OnTrayToggleClick decides what to do from that caption. A Maximized window matches neither
    ''' branch and is left as it is.
    ''' </summary>
    Private Sub OnTrayIconMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        If Me.WindowState = FormWindowState.Minimized Then
            LogMenuItem.Text = Constants.HideText
            Me.WindowState = FormWindowState.Normal
            Me.ShowInTaskbar = True
        ElseIf Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Minimized
            LogMenuItem.Text = Constants.ShowText
            ' The taskbar entry is removed only when the minimize-to-tray preference
            ' (WordWrapItem) is checked.
            If WordWrapItem.Checked Then Me.ShowInTaskbar = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps LogMenuItem's caption and the taskbar entry correct when the window is minimized or
    ''' restored some other way, such as from the title bar. Returning to Normal always shows the
    ''' taskbar entry again.
    ''' </summary>
    Private Sub OnWindowResize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            LogMenuItem.Text = Constants.ShowText
            If WordWrapItem.Checked Then Me.ShowInTaskbar = False
        ElseIf Me.WindowState = FormWindowState.Normal Then
            LogMenuItem.Text = Constants.HideText
            Me.ShowInTaskbar = True
        End If
    End Sub

    Private Sub OnTrayToggleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogMenuItem.Click
        ' Restores only when the caption equals ShowText. Any other caption minimizes the
        ' window.
        Select Case LogMenuItem.Text
            Case Constants.ShowText
                Me.WindowState = FormWindowState.Normal
            Case Else
                Me.WindowState = FormWindowState.Minimized
        End Select
    End Sub
    ''' <summary>
    ''' Panel is late bound, so any object with a BackgroundImage property works.
    ''' EnableControlBypass is always True, so the ElseIf branch is simply Hovering = True.
    ''' </summary>
    Public Sub SetPanelBackground(ByVal Hovering As Boolean, ByVal Panel As Object)
        Dim EnableControlBypass As Boolean = True
        If Hovering = False Then
            Panel.BackgroundImage = Nothing
        ElseIf Hovering = EnableControlBypass Then
            Panel.BackgroundImage = ImageResources.PanelHover
        End If
    End Sub
    ''' <summary>
    ''' Panel one: a click on ContactLink, TitleLabel2, LogoImage or HeaderPanel toggles
    ''' AutoStartCheck, and entering any of them highlights HeaderPanel. Only MouseLeave on
    ''' LogoImage or HeaderPanel clears the highlight.
    ''' </summary>
    Private Sub OnPanelOneLinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ContactLink.LinkClicked
        AutoStartCheck.Toggle()
    End Sub
    Private Sub OnPanelOneEnableClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContactLink.MouseEnter
        SetPanelBackground(True, HeaderPanel)
    End Sub
    Private Sub OnPanelOneToggleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleLabel2.Click
        AutoStartCheck.Toggle()
    End Sub
    Private Sub OnPanelOneShowClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TitleLabel2.MouseEnter
        SetPanelBackground(True, HeaderPanel)
    End Sub
    Private Sub OnPanelOneToggleMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogoImage.Click
        AutoStartCheck.Toggle()
    End Sub
    Private Sub OnPanelOneEnableMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogoImage.MouseEnter
        SetPanelBackground(True, HeaderPanel)
    End Sub
    Private Sub OnPanelOneDisable(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogoImage.MouseLeave
        SetPanelBackground(False, HeaderPanel)
    End Sub
    Private Sub OnPanelOneToggleOther(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderPanel.Click
        AutoStartCheck.Toggle()
    End Sub
    Private Sub OnPanelOneShowOther(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeaderPanel.MouseEnter
        SetPanelBackground(True, HeaderPanel)
    End Sub
    Private Sub OnPanelOneHideOther(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeaderPanel.MouseLeave
        SetPanelBackground(False, HeaderPanel)
    End Sub
    Private Sub OnPanelOneShowThird(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoStartCheck.MouseEnter
        SetPanelBackground(True, HeaderPanel)
    End Sub
    ''' <summary>
    ''' Panel two works the same way: ReleaseNotesLink, StatusLabel, FooterPanel and BannerImage
    ''' toggle MinimizeToTrayCheck and highlight FooterPanel. Only MouseLeave on FooterPanel or
    ''' BannerImage clears it.
    ''' </summary>
    Private Sub OnPanelTwoLinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ReleaseNotesLink.LinkClicked
        MinimizeToTrayCheck.Toggle()
    End Sub
    Private Sub OnPanelTwoShow(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReleaseNotesLink.MouseEnter
        SetPanelBackground(True, FooterPanel)
    End Sub
    Private Sub OnPanelTwoToggle(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusLabel.Click
        MinimizeToTrayCheck.Toggle()
    End Sub
    Private Sub OnPanelTwoShowMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusLabel.MouseEnter
        SetPanelBackground(True, FooterPanel)
    End Sub
    Private Sub OnPanelTwoShowAlt(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeToTrayCheck.MouseEnter
        SetPanelBackground(True, FooterPanel)
    End Sub
    Private Sub OnPanelTwoToggleAlt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FooterPanel.Click
        MinimizeToTrayCheck.Toggle()
    End Sub
    Private Sub OnPanelTwoShowThird(ByVal sender As Object, ByVal e As System.EventArgs) Handles FooterPanel.MouseEnter
        SetPanelBackground(True, FooterPanel)
    End Sub
    Private Sub OnPanelTwoHide(ByVal sender As Object, ByVal e As System.EventArgs) Handles FooterPanel.MouseLeave
        SetPanelBackground(False, FooterPanel)
    End Sub
    Private Sub OnPanelTwoToggleThird(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BannerImage.Click
        MinimizeToTrayCheck.Toggle()
    End Sub
    Private Sub OnPanelTwoShowFourth(ByVal sender As Object, ByVal e As System.EventArgs) Handles BannerImage.MouseEnter
        SetPanelBackground(True, FooterPanel)
    End Sub
    Private Sub OnPanelTwoHideFourth(ByVal sender As Object, ByVal e As System.EventArgs) Handles BannerImage.MouseLeave
        SetPanelBackground(False, FooterPanel)
    End Sub
    ''' <summary>
    ''' Each of these four buttons opens DDX.Functions.Domain("") followed by a path constant
    ''' through DDX.Functions.Browse. The button names do not match the pages they open.
    ''' </summary>
    Private Sub OnPrivacyPageClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles PrintButton.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & Constants.PrivacyInfoUri, "")
    End Sub
    Private Sub OnSoftwarePageClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles AboutItem.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & Constants.SoftwareInfoUri, "")
    End Sub
    Private Sub OnProductPageClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles RefreshButton.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & Constants.ProductInfoUri, "")
    End Sub
    Private Sub OnSupportPageClicked(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles SaveButton.ItemClick
        DDX.Functions.Browse(DDX.Functions.Domain("") & Constants.SupportUri, "")
    End Sub
    ''' <summary>
    ''' These handlers only store the preference. Of the five, only on-top is applied at once; the
    ''' others are read later: minimize-to-tray when minimizing, reboot at the end of a defrag, and
    ''' auto-analyze and start-minimized at the next load.
    ''' </summary>
    Private Sub OnAutoAnalyzeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowToolbarItem.CheckedChanged
        My.Settings.bar_main_settings_autoanalyze = ShowToolbarItem.Checked
    End Sub
    Private Sub OnOnTopChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowStatusBarItem.CheckedChanged
        Me.TopMost = ShowStatusBarItem.Checked
        My.Settings.bar_main_settings_ontop = ShowStatusBarItem.Checked
    End Sub
    Private Sub OnMinToTrayChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles WordWrapItem.CheckedChanged
        My.Settings.bar_main_settings_mintotray = WordWrapItem.Checked
    End Sub
    Private Sub OnStartMinimizedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ShowGridItem.CheckedChanged
        My.Settings.bar_main_settings_startminimized = ShowGridItem.Checked
    End Sub
    Private Sub OnRebootChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles AutoSaveCheck.CheckedChanged
        My.Settings.bar_main_settings_reboot = AutoSaveCheck.Checked
    End Sub

#Region "Analyse and defrag"
    ''' <summary>
    ''' Set on the UI thread before RunWorkerAsync. StartRun returns early while the worker is busy,
    ''' so the flag cannot change during a run.
    ''' </summary>
    Private runDefrag As Boolean
    Private Sub OnAnalyzeClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        StartRun(False)
    End Sub
    ''' <summary>
    ''' Defragmenting can be started from CancelButton, AboutMenuItem2 and DeleteItem; analysis
    ''' comes only from ConfirmButton.
    ''' </summary>
    Private Sub OnDefragClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click, AboutMenuItem2.Click
        StartRun(True)
    End Sub
    Private Sub OnDefragItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles DeleteItem.ItemClick
        StartRun(True)
    End Sub
    ''' <summary>
    ''' Shows the progress view and runs the job in BackgroundTask; a click while a run is going
    ''' on is ignored.
    ''' </summary>
    Private Sub StartRun(ByVal Defragging As Boolean)
        If BackgroundTask.IsBusy Then Exit Sub
        For Each view As Control In New Control() {DetailLabel, CountLabel, SubProgressBar, ProgressLabel, MainProgressBar, VersionLabel, TitleLabel3, CopyrightLabel, WebsiteLabel}
            view.Visible = True
        Next
        ' MainProgressBar counts finished volumes. Its Maximum arrives later as the first Integer
        ' report, and every completion report advances it by one step.
        MainProgressBar.Value = 0
        SetProgressMaximum(100)
        runDefrag = Defragging
        ' ReportProgress throws InvalidOperationException unless WorkerReportsProgress is True, so
        ' this must be set before the worker starts.
        BackgroundTask.WorkerReportsProgress = True
        BackgroundTask.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' The fixed volumes one after another through the udefrag engine, which runs each job on
    ''' this thread. A volume is a bare root (C:\ on Windows, / here), which UDEFRAG_ROOT can point
    ''' at a folder. Reports the volume count, each volume's name and the engine's progress.
    ''' </summary>
    Private Sub OnBackgroundTaskDoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundTask.DoWork
        ' Keeps fixed drives whose root name is at most three characters long; "C:\" passes, for
        ' example.
        Dim volumes = (From drive In IO.DriveInfo.GetDrives() Where drive.DriveType = IO.DriveType.Fixed AndAlso drive.Name.Length <= 3 Select drive.Name).ToArray()
        ' The count is boxed as an Integer, which sends it to SetNodeCountMax. BackgroundWorker
        ' raises progress events in the order they are reported, so the count is handled before
        ' any volume name.
        BackgroundTask.ReportProgress(0, volumes.Length)
        For Each volume As String In volumes
            BackgroundTask.ReportProgress(0, volume)
            If runDefrag Then
                ' The engine calls OnUdefragProgress on this worker thread, so that callback has
                ' to go through ReportProgress rather than touch controls directly.
                Udefrag.DefragVolume(volume, AddressOf OnUdefragProgress, Nothing)
            Else
                ' e.Result is overwritten for each volume, so the completion handler sees only the
                ' last volume's analysis result. A defrag, or having no fixed volumes, leaves it
                ' Nothing.
                e.Result = Udefrag.AnalyzeVolume(volume, AddressOf OnUdefragProgress, Nothing)
            End If
        Next
    End Sub
    Private Sub OnUdefragProgress(ByVal Progress As UdefragProgress)
        ' Sends the percentage as an Integer together with the whole progress record, which falls
        ' to the final branch of OnBackgroundTaskProgress.
        BackgroundTask.ReportProgress(CInt(Progress.Percentage), Progress)
    End Sub
    ''' <summary>
    ''' Anything that is neither Integer nor String is cast to UdefragProgress, so only those three
    ''' types may be reported.
    ''' </summary>
    Private Sub OnBackgroundTaskProgress(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundTask.ProgressChanged
        If TypeOf e.UserState Is Integer Then
            SetNodeCountMax(e.UserState)
        ElseIf TypeOf e.UserState Is String Then
            SetCaption(e.UserState)
        Else
            Dim progress As UdefragProgress = e.UserState
            SetProgress(e.ProgressPercentage)
            ' A percentage of 42 is shown as "42%".
            SetLabelText(e.ProgressPercentage & "%")
            ' The fields are set before the Show calls, because those methods display the fields
            ' and not their arguments.
            _fileCount = progress.Files
            ShowFileCount(progress.Files)
            _fragmentCount = progress.Fragmented
            ShowFragmentCount(progress.Fragmented)
            ' A positive CompletionStatus advances MainProgressBar by one step, toward the volume
            ' count set as its Maximum.
            If progress.CompletionStatus > 0 Then MainProgressBar.PerformStep()
        End If
    End Sub
    ''' <summary>
    ''' An analysis leaves its result in view and enables the Defrag menu's Defragment; a defrag
    ''' resets the view (notice, and the reboot when that preference is set). A run the minimize
    ''' switch started closes the program at its end.
    ''' </summary>
    Private Sub OnBackgroundTaskCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundTask.RunWorkerCompleted
        ' An error takes priority over both outcomes. After an analysis the summary is formatted
        ' from e.Result, and Nothing formats as an empty string; DeleteItem is then enabled so a
        ' defrag can follow.
        If e.Error IsNot Nothing Then
            SetCaption(e.Error.Message)
        ElseIf runDefrag Then
            ResetView(True)
        Else
            SetCaption(String.Format(Constants.AnalysisDoneText, e.Result))
            DeleteItem.Enabled = True
        End If
        ' Closes the form after a run that the minimize switch started, whether it succeeded or
        ' failed.
        If oneClickRun Then Me.Close()
    End Sub
#End Region


End Class
