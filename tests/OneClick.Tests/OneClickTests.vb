Imports System.IO
Imports Xunit
Imports BradeLor
Imports BradeLor.VALDETIA

''' <summary>
''' Opens the tray runner over an oneclick.ini the test writes in the program's folder (the test's
''' output folder), where harmless programs stand under the names the code starts; started.log
''' tells which started and in what order. The window's 3-second timer is made fast.
''' </summary>
Public Class OneClickTests
    Implements IDisposable

    Private ReadOnly folder As String = Functions.AppPath().TrimEnd("\"c)
    Private ReadOnly log As String = PlantProgram("RegistryRepair.exe", "RegistryDefrag.exe", "DiskDefrag.exe", "StartCenter.exe", "StartupMgr.exe", "RegistryEditor.exe", "SysRestore.exe")
    Private ReadOnly opened As New List(Of MainForm)
    Private sleeper As Process

    ''' <summary>Turns on the named flags (sections of oneclick.ini, Run=1) and opens the window.</summary>
    Private Function Open(ByVal ParamArray flagsOn As String()) As MainForm
        File.WriteAllLines(Path.Combine(folder, UiText.SettingsFile), flagsOn.SelectMany(Function(s) {"[" & s & "]", "Run=1"}))
        Dim f As New MainForm
        opened.Add(f)
        Part(Of Timer)(f, "ServiceTimer").Interval = 300
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Balloons() As String()
        Return Application.OpenForms.Cast(Of Form).Where(Function(w) TypeOf w IsNot MainForm).Select(Function(w) w.Text).ToArray()
    End Function

    ''' <summary>A running process under a step's process name (a copy of sleep).</summary>
    Private Function StartNamed(ByVal name As String) As Process
        File.Copy("/bin/sleep", Path.Combine(folder, name), True)
        sleeper = Process.Start(Path.Combine(folder, name), "60")
        Return sleeper
    End Function

    <Fact>
    Public Sub StartHidesTheWindowShowsTheTrayIconAndABalloonUnlessScheduled()
        Dim f As MainForm = Open()
        Application.DoEvents()
        Assert.False(f.Visible)
        Assert.True(f.TrayIcon.Visible)
        Assert.Equal(UiText.Tray_Text, f.TrayIcon.Text)
        Assert.Contains(UiText.Startup_Body, Balloons())
        f.Close()

        Open("Scheduler")
        Assert.Empty(Balloons())
    End Sub

    <Fact>
    Public Sub FlaggedStepsStartOnceEachInOrderAndTheRunnerExits()
        Dim f As MainForm = Open("Scheduler", "RegistryRepair", "DiskDefrag")
        WaitFor(Function() f.IsDisposed)
        Assert.Equal({"RegistryRepair.exe /oneclick", "DiskDefrag.exe /oneclick"}, ReadLog(log, 2))
    End Sub

    <Fact>
    Public Sub AStepWaitsUntilTheStepBeforeItIsGone()
        StartNamed("RegistryRepair")
        Dim f As MainForm = Open("Scheduler", "RegistryRepair", "RegistryDefrag")
        Dim later As Date = Now.AddSeconds(2)
        WaitFor(Function() Now > later)
        Assert.Equal({"RegistryRepair.exe /oneclick"}, ReadLog(log, 1))
        sleeper.Kill()
        WaitFor(Function() f.IsDisposed)
        Assert.Equal({"RegistryRepair.exe /oneclick", "RegistryDefrag.exe /oneclick"}, ReadLog(log, 2))
    End Sub

    <Fact>
    Public Sub StopAllEndsTheRunningStepAndExitsOnTheNextTick()
        StartNamed("RegistryDefrag")
        Dim f As MainForm = Open("Scheduler", "RegistryRepair")
        f.StopAllItem.PerformClick()
        WaitFor(Function() f.IsDisposed)
        Assert.True(sleeper.WaitForExit(5000))
        Assert.False(File.Exists(log))
    End Sub

    <Fact>
    Public Sub ToolItemsStartTheSuitesProgramsTheirCaptionsName()
        Dim f As MainForm = Open("Scheduler")
        Assert.Equal({"StartCenter.exe", "RegistryRepair.exe", "RegistryDefrag.exe", "DiskDefrag.exe", "StartupMgr.exe", "RegistryEditor.exe", "SysRestore.exe"},
                     ClickEach(log, f.FirstToolItem, f.SecondToolItem, f.ThirdToolItem, f.FourthToolItem, f.HiddenToolItem, f.SeventhToolItem, f.EighthToolItem))
    End Sub

    <Fact>
    Public Sub HelpItemsOpenTheAboutDialogAndThePagesAndExitEnds()
        Dim f As MainForm = Open("Scheduler")
        Part(Of Timer)(f, "ServiceTimer").Stop()
        Dim abouts As Integer
        WhenEverShown(Of frm_about)(Sub(about) abouts += 1)
        f.AboutItem.PerformClick()
        f.ContactItem.PerformClick()
        Assert.Equal(2, abouts)

        Dim pages As String = ClearedLog("xdg-open.log")
        Assert.Equal({Declares.Website, Declares.Website & "support.html", Declares.Website & "forum.html"},
                     ClickEach(pages, f.WebsiteItem, f.SupportItem, f.ForumItem))

        f.ExitItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If sleeper IsNot Nothing AndAlso Not sleeper.HasExited Then sleeper.Kill()
        For Each f As MainForm In opened
            f.Dispose()
        Next
    End Sub
End Class
