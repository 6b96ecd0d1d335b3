Imports System.IO
Imports System.Reflection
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
    Private ReadOnly log As String = Path.Combine(folder, "started.log")
    Private ReadOnly opened As New List(Of MainForm)
    Private sleeper As Process

    Public Sub New()
        File.Delete(log)
        For Each program As String In {"RegistryRepair.exe", "RegistryDefrag.exe", "DiskDefrag.exe", "StartCenter.exe", "StartupMgr.exe", "RegistryEditor.exe", "SysRestore.exe"}
            PlantProgram(folder, program)
        Next
    End Sub

    ''' <summary>Turns on the named flags (sections of oneclick.ini, Run=1) and opens the window.</summary>
    Private Function Open(ByVal ParamArray flagsOn As String()) As MainForm
        File.WriteAllLines(Path.Combine(folder, UiText.USM), flagsOn.SelectMany(Function(s) {"[" & s & "]", "Run=1"}))
        Dim f As New MainForm
        opened.Add(f)
        ServiceTimer(f).Interval = 300
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function ServiceTimer(ByVal f As MainForm) As Timer
        Return CType(GetType(MainForm).GetProperty("ServiceTimer", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f, Nothing), Timer)
    End Function

    Private Shared Sub Pump(ByVal done As Func(Of Boolean), Optional ByVal seconds As Double = 10)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Function Balloons() As String()
        Return Application.OpenForms.Cast(Of Form).Where(Function(w) TypeOf w IsNot MainForm).Select(Function(w) w.Text).ToArray()
    End Function

    ''' <summary>Clicks each item, waiting for its line in LogFile, and returns the lines.</summary>
    Private Shared Function ClickEach(ByVal logFile As String, ByVal ParamArray items As ToolStripItem()) As String()
        For i As Integer = 0 To items.Length - 1
            items(i).PerformClick()
            ReadLog(logFile, i + 1)
        Next
        Return ReadLog(logFile, items.Length)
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
        Assert.Contains(UiText.Scheduler_Body, Balloons())
        f.Close()

        Open("Scheduler")
        Assert.Empty(Balloons())
    End Sub

    <Fact>
    Public Sub FlaggedStepsStartOnceEachInOrderAndTheRunnerExits()
        Dim f As MainForm = Open("Scheduler", "RegistryRepair", "DiskDefrag")
        Pump(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
        Assert.Equal({"RegistryRepair.exe /oneclick", "DiskDefrag.exe /oneclick"}, ReadLog(log, 2))
    End Sub

    <Fact>
    Public Sub AStepWaitsUntilTheStepBeforeItIsGone()
        StartNamed("RegistryRepair")
        Dim f As MainForm = Open("Scheduler", "RegistryRepair", "RegistryDefrag")
        Pump(Function() False, 2)
        Assert.Equal({"RegistryRepair.exe /oneclick"}, ReadLog(log, 1))
        sleeper.Kill()
        Pump(Function() f.IsDisposed)
        Assert.Equal({"RegistryRepair.exe /oneclick", "RegistryDefrag.exe /oneclick"}, ReadLog(log, 2))
    End Sub

    <Fact>
    Public Sub StopAllEndsTheRunningStepAndExitsOnTheNextTick()
        StartNamed("RegistryDefrag")
        Dim f As MainForm = Open("Scheduler", "RegistryRepair")
        f.StopAllItem.PerformClick()
        Pump(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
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
        ServiceTimer(f).Stop()
        Dim abouts As Integer
        Dim closer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each about As frm_about In Application.OpenForms.OfType(Of frm_about)().ToArray()
                                        If about.Modal Then abouts += 1 : about.Close()
                                    Next
                                End Sub
        f.AboutItem.PerformClick()
        f.ContactItem.PerformClick()
        closer.Dispose()
        Assert.Equal(2, abouts)

        Dim pages As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
        File.Delete(pages)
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
