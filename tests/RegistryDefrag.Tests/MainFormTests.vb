Imports Xunit
Imports BradeLor.VALDETIA
Imports udefrag_wrapper

''' <summary>
''' Opens RegistryDefrag's MainForm as the program starts it. The run goes over the bare root volume,
''' a folder the test makes (MakeVolume): four small files, a subfolder and two files in pieces.
''' My.Settings start from their defaults.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly Volume As String = MakeVolume("a.txt", "b.txt", "sub" & IO.Path.DirectorySeparatorChar & "c.txt", "d.txt")
    Private ReadOnly SettingsFile As String = Functions.AppPath() & "settings.ini"
    Private ReadOnly Settings As Configuration.ApplicationSettingsBase = CType(GetType(MainForm).Assembly.GetType("My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
    Private ReadOnly Restarts As String = ClearedLog("shutdown.log")
    Private ReadOnly Pages As String = ClearedLog("xdg-open.log")
    Private ReadOnly opened As New List(Of MainForm)
    Private answer As Action(Of BradeLor.frm_about)

    Public Sub New()
        Settings.Reset()
        IO.File.Delete(SettingsFile)
        WhenEverShown(Of BradeLor.frm_about)(Sub(about) answer(about))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In opened
            WaitForRun(form)
            form.Dispose()
        Next
        IO.Directory.Delete(Volume, True)
        IO.File.Delete(SettingsFile)
    End Sub

    ''' <summary>
    ''' The main window as the program starts it. An unregistered start may show BradeLor's nag (again
    ''' when Mono makes the window anew): Nag answers it, else "Decide later" does.
    ''' </summary>
    Private Function Open(Optional ByVal Nag As Action(Of BradeLor.frm_about) = Nothing) As MainForm
        answer = If(Nag, Sub(about) Click(Find(Of LinkLabel)(about, "link_decidelater")))
        Dim form As New MainForm
        opened.Add(form)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub WaitForRun(ByVal form As MainForm)
        WaitFor(Function() Not form.BackgroundTask.IsBusy, 60)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AnUnregisteredStartShowsTheNagWhichRefusesAWrongKey()
        IO.File.WriteAllText(SettingsFile, "[main]" & vbLf & "regid=someone@example.com" & vbLf & "regkey=ABCDEF123456" & vbLf)
        Dim nagged As Boolean
        ' The code's random pick opens the nag on about two starts in seven.
        For attempt As Integer = 1 To 40
            Dim form As MainForm = Open(Sub(about)
                                            nagged = True
                                            Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
                                            Find(Of Control)(about, "text_registration").Text = "WRONG-KEY-123"
                                            AnswerNext("No")
                                            Find(Of Button)(about, "btn_activate").PerformClick()
                                        End Sub)
            Assert.True(form.InfoLabel.Visible)
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, form.SaveButton.Visibility)
            Assert.Equal(Constants.ProgramName, form.Text)
            Assert.StartsWith(Constants.AboutPrefix, form.StatusLabel2.Text)
            If nagged Then Exit For
        Next
        Assert.True(nagged)
        Assert.Contains("regkey=ABCDEF123456", IO.File.ReadAllText(SettingsFile))
    End Sub

    ''' <summary>The minimize switch runs the analysis hidden, and the program ends with the run.</summary>
    <Fact>
    Public Sub TheMinimizeSwitchRunsHiddenAndEndsWithTheRun()
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(Functions.AppPath().TrimEnd("\"c), "RegistryDefrag.exe") & """ " & Constants.CommandLineSwitchMinimize) With {.UseShellExecute = False})
            Dim ended As Boolean = program.WaitForExit(30000)
            ' One that never ends would outlive the run.
            If Not ended Then program.Kill()
            Assert.True(ended)
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub TheFivePreferencesAreSavedAndReadBackOnTheNextStartWhichAnalyses()
        Dim form As MainForm = Open()
        For Each item In {form.ShowToolbarItem, form.ShowStatusBarItem, form.WordWrapItem, form.ShowGridItem, form.AutoSaveCheck}
            item.PerformClick()
        Next
        Assert.True(form.TopMost)
        form.Close()
        Settings.Save()
        Settings.Reload()

        Dim again As MainForm = Open()
        For Each item In {again.ShowToolbarItem, again.ShowStatusBarItem, again.WordWrapItem, again.ShowGridItem, again.AutoSaveCheck}
            Assert.True(item.Checked, item.Caption)
        Next
        Assert.True(again.TopMost)
        WaitForRun(again)
        Assert.StartsWith("Analysis complete", again.CountLabel.Text)
    End Sub

    ''' <summary>
    ''' Xvfb has no window manager, so a window is never really minimized here: the test checks what
    ''' the tray's double-click, the show/hide item and the resize that follows a restore do.
    ''' </summary>
    <Fact>
    Public Sub TheTrayTogglesTheWindowAndMinimizingHidesTheTaskbarButtonWhenSet()
        Dim form As MainForm = Open()
        form.WordWrapItem.PerformClick()
        Raise(form.TrayIcon, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal(Constants.ShowText, form.LogMenuItem.Text)
        Assert.False(form.ShowInTaskbar)
        form.LogMenuItem.PerformClick()
        Raise(form, "OnResize")
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        Assert.True(form.ShowInTaskbar)
        Assert.Equal(Constants.HideText, form.LogMenuItem.Text)
    End Sub

    <Fact>
    Public Sub ThePanelsHighlightOnHoverAndToggleTheirChecksBoundToTheSettings()
        Dim form As MainForm = Open()
        Raise(form.TitleLabel2, "OnMouseEnter")
        Assert.NotNull(form.HeaderPanel.BackgroundImage)
        Raise(form.LogoImage, "OnMouseLeave")
        Assert.Null(form.HeaderPanel.BackgroundImage)
        Raise(form.TitleLabel2, "OnClick")
        Click(form.ReleaseNotesLink)
        Assert.False(CBool(Settings("bar_misabex_registerdefrag_setstandard")))
        Assert.False(CBool(Settings("bar_defragwindows_registry_backup_full")))
        Raise(form.BannerImage, "OnClick")
        Assert.True(CBool(Settings("bar_defragwindows_registry_backup_full")))

        Dim again As MainForm = Open()
        Assert.False(again.AutoStartCheck.Checked)
        Assert.True(again.MinimizeToTrayCheck.Checked)
    End Sub

    <Fact>
    Public Sub TheHelpItemsOpenTheirPagesOnTheSite()
        Dim form As MainForm = Open()
        Assert.Equal({"privacy.html", "software.html", "product.html", "support.html"}.Select(Function(page) Functions.Domain("") & page),
                     ClickEach(Pages, form.PrintButton, form.AboutItem, form.RefreshButton, form.SaveButton))
    End Sub

    <Fact>
    Public Sub AnalyseReportsTheCountsAndResultThenTheMenusDefragmentRuns()
        Dim final As UdefragProgress = Nothing
        Dim expected As String = String.Format(Constants.AnalysisDoneText, Udefrag.AnalyzeVolume(Volume, Sub(p) final = p, Nothing))
        Dim form As MainForm = Open()
        Assert.False(form.DeleteItem.Enabled)
        form.ConfirmButton.PerformClick()
        WaitForRun(form)
        Assert.Equal(expected, form.CountLabel.Text)
        Assert.True(form.CountLabel.Visible)
        Assert.Equal("6", form.TitleLabel3.Text)
        Assert.Equal(CStr(final.Fragmented), form.WebsiteLabel.Text)
        Assert.Equal(100, form.SubProgressBar.Value)
        Assert.Equal(form.MainProgressBar.Maximum, form.MainProgressBar.Value)

        form.DeleteItem.PerformClick()
        WaitForRun(form)
        Assert.Equal(Constants.DefragDoneText, form.StatusItem.Caption)
    End Sub

    <Fact>
    Public Sub DefragmentReportsItsEndAndRequestsTheRebootOnlyWhenSet()
        Dim form As MainForm = Open()
        form.CancelButton.PerformClick()
        WaitForRun(form)
        Assert.Equal("6", form.TitleLabel3.Text)
        Assert.Equal(Constants.DefragDoneText, form.StatusItem.Caption)
        Assert.Equal(Constants.AnalyzeCaption, form.ConfirmButton.Text)
        Assert.False(form.SubProgressBar.Visible)
        Assert.False(IO.File.Exists(Restarts))

        form.AutoSaveCheck.PerformClick()
        form.AboutMenuItem2.PerformClick()
        WaitForRun(form)
        Assert.Equal({Constants.RebootArguments}, ReadLog(Restarts))
    End Sub

    <Fact>
    Public Sub AnEmptyVolumeGivesTheEnginesErrorAndNoDefragment()
        For Each entry As String In IO.Directory.GetFileSystemEntries(Volume)
            If IO.Directory.Exists(entry) Then IO.Directory.Delete(entry, True) Else IO.File.Delete(entry)
        Next
        Dim form As MainForm = Open()
        form.ConfirmButton.PerformClick()
        WaitForRun(form)
        Assert.Equal("Invalid number of files found: 0", form.CountLabel.Text)
        Assert.False(form.DeleteItem.Enabled)
    End Sub

    <Fact>
    Public Sub AVolumeThatCannotBeOpenedGivesTheEnginesErrorDescription()
        IO.Directory.Delete(Volume, True)
        Dim form As MainForm = Open()
        form.ConfirmButton.PerformClick()
        WaitForRun(form)
        Assert.StartsWith("The volume or folder " & Volume & " cannot be opened", form.CountLabel.Text)
        Assert.False(form.DeleteItem.Enabled)
        IO.Directory.CreateDirectory(Volume)
    End Sub
End Class
