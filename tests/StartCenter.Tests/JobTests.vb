Imports Xunit
Imports DevExpress.XtraBars
Imports BradeLor.VALDETIA
Imports melmenix

Public Class OpenTests : Inherits HubTest
    <Fact>
    Public Sub SavedPlaceAndPreferencesComeBackForAnUnregisteredUser()
        Registry.RegIntegerWrite("Main", "X", 120) : Registry.RegIntegerWrite("Main", "Y", 90)
        Registry.RegIntegerWrite("Main", "AlwaysonTop", 1)
        Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", 1)
        Registry.RegIntegerWrite("Settings", "Transparency_Enabled", 1)
        Registry.RegIntegerWrite("Settings", "Transparency_Value", 5)
        Dim hub As start = Open()
        Assert.Equal(New Point(120, 90), hub.Location)
        Assert.True(hub.TopMost)
        Assert.False(hub.ShowInTaskbar)
        Assert.True(Part(Of BarCheckItem)(hub, "BarCheckItem17").Checked)
        Assert.Equal(0.15, hub.Opacity, 2)
        Assert.EndsWith(" - Trial Version", hub.Text)
        Assert.True(Part(Of Control)(hub, "LabelControl2").Visible)
        Assert.Equal("Revision " & Functions.AppVersion(), Part(Of Control)(hub, "LabelControl1").Text)
        Assert.NotNull(Part(Of BarItem)(hub, "BarButtonItem17").Glyph)
    End Sub
End Class

Public Class CloseTests : Inherits HubTest
    <Fact>
    Public Sub OnlyExitNowClosesAndTheNextStartRestoresThePlace()
        Registry.RegIntegerWrite("Settings", "Confirm_Exit", 1)
        Dim hub As start = Open()
        hub.Location = New Point(150, 110)
        AnswerNext("Cancel")
        Click(hub, "BarButtonItem17")
        Assert.False(hub.IsDisposed)
        AnswerNext("Exit Now")
        Click(hub, "BarButtonItem17")
        Assert.True(hub.IsDisposed)
        Assert.Equal(150, Registry.RegIntegerRead("Main", "X", 0))
        Assert.Equal(New Point(150, 110), Open().Location)
    End Sub
End Class

Public Class LaunchTests : Inherits HubTest
    <Fact>
    Public Sub EveryLaunchItemStartsItsSibling()
        Dim log As String = PlantProgram("RegistryRepair.exe", "StartupMgr.exe", "RegistryDefrag.exe", "RegistryEditor.exe", "RecoveryCenter.exe", "DiskDefrag.exe")
        Click(Open(), "ToolStripMenuItem13", "BarButtonItem8", "LinkLabel1", "ToolStripMenuItem14", "BarButtonItem26",
              "ToolStripMenuItem15", "BarButtonItem32", "LinkLabel2", "ToolStripMenuItem16", "BarButtonItem33",
              "ToolStripMenuItem12", "BarButtonItem13", "BarButtonItem16", "LinkLabel12", "PictureBox5",
              "ToolStripMenuItem17", "BarButtonItem29", "LinkLabel10")
        Dim expected As New List(Of String)
        For Each pair In {"RegistryRepair:3", "StartupMgr:2", "RegistryDefrag:3", "RegistryEditor:2", "RecoveryCenter:5", "DiskDefrag:3"}
            expected.AddRange(Enumerable.Repeat(pair.Split(":"c)(0) & ".exe RunAs", CInt(pair.Split(":"c)(1))))
        Next
        expected.Sort()
        Assert.Equal(expected, ReadLog(log, 18).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub OneClickLinksStartTheirToolInOneClickMode()
        Dim log As String = PlantProgram("RegistryRepair.exe", "RegistryDefrag.exe", "DiskDefrag.exe")
        Click(Open(), "LinkLabel4", "LinkLabel6", "LinkLabel9")
        Assert.Equal({"DiskDefrag.exe /oneclick", "RegistryDefrag.exe /oneclick", "RegistryRepair.exe /oneclick"}, ReadLog(log, 3).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub
End Class

Public Class RegistrationTests : Inherits HubTest
    <Fact>
    Public Sub TheRegistrationDialogRefusesAWrongKey()
        Dim hub As start = Open()
        Dim refused As DialogResult = DialogResult.None
        WhenShown(Of BradeLor.frm_about)(Sub(about)
                                              Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
                                              Find(Of Control)(about, "text_registration").Text = "0000-1111-2222"
                                              AnswerNext("No")
                                              Find(Of Button)(about, "btn_activate").PerformClick()
                                              refused = about.DialogResult
                                          End Sub)
        Click(hub, "BarButtonItem9")
        Assert.Equal(DialogResult.Cancel, refused)
        Assert.False(IO.File.Exists(Functions.AppPath() & BradeLor.frm_about.settingfile))
    End Sub
End Class

Public Class UpdateTests : Inherits HubTest
    <Fact>
    Public Sub CheckForUpdatesStartsTheChecker()
        Dim log As String = PlantProgram("CheckUpdates.exe")
        Dim hub As start = Open()
        Click(hub, "BarButtonItem4", "ToolStripMenuItem6")
        Assert.Equal({"CheckUpdates.exe", "CheckUpdates.exe"}, ReadLog(log, 2))
        Assert.False(hub.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheDailyCheckRunsOnLoadOnlyAfterMoreThan23HoursAndWhenOn()
        Dim log As String = PlantProgram("CheckUpdates.exe")
        Registry.RegIntegerWrite("updater", "interval", 1)
        Registry.RegIntegerWrite("updater", "lastcheck", Common.UNIX_Timestamp(Now.AddHours(-20)))
        Open()
        Registry.RegIntegerWrite("updater", "lastcheck", Common.UNIX_Timestamp(Now.AddHours(-30)))
        Open()
        Registry.RegIntegerWrite("updater", "autocheck", 0)
        Open()
        ReadLog(log, 1)
        Threading.Thread.Sleep(1000)
        Assert.Equal({"CheckUpdates.exe /silent"}, IO.File.ReadAllLines(log))
    End Sub
End Class

Public Class PreferencesTests : Inherits HubTest
    <Fact>
    Public Sub SavedPreferencesAreAppliedAndCancelKeepsThem()
        Dim hub As start = Open()
        WhenShown(Of BradeLor.settings)(Sub(prefs)
                                             Find(Of CheckBox)(prefs, "check_trayicon").Checked = False
                                             Find(Of CheckBox)(prefs, "check_transparency").Checked = True
                                             Find(Of TrackBar)(prefs, "track_transparency").Value = 40
                                             Find(Of ComboBox)(prefs, "combo_interval").SelectedIndex = 4
                                             Find(Of Button)(prefs, "btn_ok").PerformClick()
                                         End Sub)
        Click(hub, "BarButtonItem11")
        Assert.Equal(0.4, hub.Opacity, 2)
        Assert.False(Part(Of NotifyIcon)(hub, "TrayIcon").Visible)
        Assert.False(Part(Of BarItem)(hub, "BarCheckItem17").Enabled)
        Assert.Equal(4, Registry.RegIntegerRead("updater", "interval", 2))
        Assert.Equal(40, Registry.RegIntegerRead("Settings", "Transparency_Value", 100))
        WhenShown(Of BradeLor.settings)(Sub(prefs)
                                             Find(Of CheckBox)(prefs, "check_transparency").Checked = False
                                             Find(Of Button)(prefs, "btn_cancel").PerformClick()
                                         End Sub)
        Click(hub, "LinkLabel13")
        Assert.Equal(1, Registry.RegIntegerRead("Settings", "Transparency_Enabled", 0))
        Assert.Equal(0.4, hub.Opacity, 2)
    End Sub

    <Fact>
    Public Sub AlwaysHidingFromTheTaskbarLeavesTheTransparencyAsItWas()
        Dim hub As start = Open()
        Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", 1)
        Registry.RegIntegerWrite("Settings", "Transparency_Enabled", 1)
        WhenShown(Of BradeLor.settings)(Sub(prefs) Find(Of Button)(prefs, "btn_ok").PerformClick())
        Click(hub, "ToolStripMenuItem11")
        Assert.False(hub.ShowInTaskbar)
        Assert.Equal(1.0, hub.Opacity, 2)
    End Sub
End Class

Public Class SkinTests : Inherits HubTest
    <Fact>
    Public Sub TheSavedSkinIsCheckedAndAnotherChoiceIsAppliedAndSaved()
        Registry.RegStringWrite("Main", "Skin", "Coffee")
        Dim hub As start = Open()
        Dim skins = Part(Of BarSubItem)(hub, "BarSubItem5").ItemLinks.Select(Function(l) l.Item).OfType(Of BarCheckItem)().ToList()
        Assert.Equal("Coffee", Part(Of DevExpress.LookAndFeel.DefaultLookAndFeel)(hub, "DefaultLookAndFeel1").LookAndFeel.ActiveSkinName)
        Assert.True(skins.First(Function(s) s.Caption = "Coffee").Checked)
        skins.First(Function(s) s.Caption = "Black").PerformClick()
        Assert.Equal("Black", Part(Of DevExpress.LookAndFeel.DefaultLookAndFeel)(hub, "DefaultLookAndFeel1").LookAndFeel.ActiveSkinName)
        Assert.Equal("Black", Registry.RegStringRead("Main", "Skin", ""))
        Assert.False(skins.First(Function(s) s.Caption = "Coffee").Checked)
    End Sub
End Class

Public Class QuickPreferenceTests : Inherits HubTest
    <Fact>
    Public Sub EachQuickPreferenceAppliesAndComesBack()
        Dim hub As start = Open()
        Assert.True(Part(Of BarCheckItem)(hub, "BarCheckItem7").Checked)
        Click(hub, "BarCheckItem7", "BarCheckItem8", "BarCheckItem18")
        Assert.True(hub.TopMost)
        Assert.Equal(1, Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0))
        Click(hub, "BarCheckItem17")
        Assert.False(hub.ShowInTaskbar)
        Assert.Equal(0, Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0))
        hub.Close()
        Dim again As start = Open()
        Assert.False(Part(Of BarCheckItem)(again, "BarCheckItem7").Checked)
        Assert.True(again.TopMost)
        Assert.True(Part(Of BarCheckItem)(again, "BarCheckItem17").Checked)
        Assert.False(again.ShowInTaskbar)
    End Sub
End Class

Public Class TrayTests : Inherits HubTest
    <Fact>
    Public Sub TheTrayMenuHidesTheWindowAndExits()
        Registry.RegIntegerWrite("Settings", "Tray_HideTaskbarMin", 1)
        Dim hub As start = Open()
        Assert.True(Part(Of NotifyIcon)(hub, "TrayIcon").Visible)
        Assert.Same(Part(Of ContextMenuStrip)(hub, "TrayMenu"), Part(Of NotifyIcon)(hub, "TrayIcon").ContextMenuStrip)
        Click(hub, "TrayMenu_01")
        Assert.False(hub.Visible)
        Assert.False(hub.ShowInTaskbar)
        Click(hub, "ToolStripMenuItem3")
        Assert.True(hub.IsDisposed)
    End Sub
End Class

Public Class ActiveRepairTests : Inherits HubTest
    <Fact>
    Public Sub TheLinkTurnsActiveRepairOnBehindTheLoadingWindow()
        Dim hub As start = Open()
        Dim loading As Boolean
        WhenShown(Of BradeLor.frm_loading)(Sub(f) loading = True)
        Click(hub, "LinkLabel11")
        Assert.True(loading)
        Assert.True(Part(Of BarCheckItem)(hub, "BarCheckItem2").Checked)
        Assert.Equal(1, Registry.RegIntegerRead("Main", "ActiveTech", 0))
        Assert.Equal("Disable Active Repair", Part(Of Control)(Open(), "LinkLabel11").Text)
    End Sub
End Class

Public Class WebTests : Inherits HubTest
    <Fact>
    Public Sub WebLinksAskTheBrowserForTheSitePages()
        Dim log As String = ClearedLog("xdg-open.log")
        Click(Open(), "BarButtonItem2", "BarButtonItem6", "BarButtonItem12", "LinkLabel5", "PictureBox4", "LinkLabel15")
        Dim pages = {"", "support", "register", "compare", "/?refer=apptitle", "support"}.Select(Function(p) Declares.Website & p)
        Assert.Equal(pages.OrderBy(Function(l) l, StringComparer.Ordinal), ReadLog(log, 6).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub HelpContentsOpensTheHelpFile()
        Dim log As String = ClearedLog("xdg-open.log")
        Click(Open(), "BarButtonItem3")
        Assert.EndsWith("userguide.html", ReadLog(log, 1).Single())
    End Sub
End Class

Public Class HoverTests : Inherits HubTest
    <Fact>
    Public Sub PanelsLightUpUnderThePointer()
        Dim hub As start = Open()
        Dim panel As Control = Part(Of Control)(hub, "PanelControl8")
        Raise(Part(Of Control)(hub, "LinkLabel6"), "OnMouseEnter", EventArgs.Empty)
        Assert.NotNull(panel.BackgroundImage)
        Raise(panel, "OnMouseLeave", EventArgs.Empty)
        Assert.Null(panel.BackgroundImage)
    End Sub
End Class
