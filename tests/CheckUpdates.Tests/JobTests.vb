Imports System.IO
Imports System.Reflection
Imports Xunit
Imports BradeLor.VALDETIA

Public Class CheckTests : Inherits UpdateTest
    <Fact>
    Public Sub ANewerVersionIsOfferedWithItsNotesAndDownload()
        Dim f As UpdateForm = OpenNewer()
        Assert.True(f.NeverAskButton.Enabled)
        Assert.Contains(Newer & vbNewLine & "Current Version: " & Functions.AppVersion(), f.MessageLabel.Text)
        Assert.Equal(Site & "update/notes.html", f._notesUrl)
        Assert.Equal(Site & "update/suite-update-1.1.0.zip", f.DownloadButton.Tag)
    End Sub

    <Fact>
    Public Sub TheLatestVersionIsSaidAndClosingRecordsTheCheckWhereTheHubReadsIt()
        Dim f As UpdateForm = OpenLatest()
        Assert.False(f.DownloadButton.Enabled)
        Assert.Equal(Platform.Tracking.Content.updates.release, f.MessageLabel.Text)
        AnswerNext("OK")
        f.CloseButton.PerformClick()
        Assert.InRange(LastCheck(), Functions.UNIX_Timestamp(Now) - 5, Functions.UNIX_Timestamp(Now))
    End Sub

    <Fact>
    Public Sub SilentlyTheLatestVersionOnlyRecordsTheCheck()
        Serve(Functions.AppVersion())
        Dim f As UpdateForm = Open(Silent:=True)
        WaitFor(Function() LastCheck() > 0)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AMalformedManifestOffersNothing()
        Dim f As New UpdateForm
        Dim parse As MethodInfo = GetType(UpdateForm).GetMethod("ParseXMLData", BindingFlags.Instance Or BindingFlags.NonPublic)
        Assert.False(CBool(parse.Invoke(f, {"<update><latest>" & Newer & "</update>", "", "", ""})))
        Assert.False(CBool(parse.Invoke(f, {"<latest>next</latest><dl>x</dl><notes>y</notes>", "", "", ""})))
        Assert.True(CBool(parse.Invoke(f, {"<latest>" & Newer & "</latest><dl>x</dl><notes>y</notes>", "", "", ""})))
        f.Dispose()
    End Sub
End Class

Public Class ActionTests : Inherits UpdateTest
    <Fact>
    Public Sub TheOfferedFileIsDownloadedIntoTheDocumentsFolder()
        Dim target As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "FenreLor", "suite-update-1.1.0.zip")
        File.Delete(target)
        Dim f As UpdateForm = OpenNewer()
        AnswerNext("No")
        f.DownloadButton.PerformClick()
        WaitFor(Function() f.DownloadButton.Text = "Try again...")
        Dim served As Byte() = File.ReadAllBytes(Functions.AppPath() & "update-server/update/suite-update-1.1.0.zip")
        Assert.Equal(served, File.ReadAllBytes(target))
        Assert.Equal(served.Length, f.ProgressBar1.Maximum)
        Assert.Equal(" Download Succeded!", f.StatusItem.Caption)
    End Sub

    <Fact>
    Public Sub AVersionNeverToBeAskedAgainStaysSilent()
        Dim f As UpdateForm = OpenNewer()
        AnswerNext("Yes")
        f.NeverAskButton.PerformClick()
        Assert.True(LastCheck() > 0)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Suite & "\updater", False)
        Dim g As UpdateForm = Open(Silent:=True)
        WaitFor(Function() LastCheck() > 0)
        Assert.True(g.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheWebsiteButtonAsksTheBrowserForTheDownloadPage()
        Dim log As String = ClearedLog("xdg-open.log")
        OpenLatest().WebsiteButton.PerformClick()
        Assert.Equal({Site & "update/"}, ReadLog(log))
    End Sub

    <Fact>
    Public Sub TheAutomaticCheckToggleIsSavedAndReadBack()
        Dim f As UpdateForm = OpenLatest()
        f.AutoUpdateCheckItem.PerformClick()
        Assert.Equal(0, Registry.RegIntegerRead("updater", "autocheck", 1))
        f.Close()
        Assert.False(OpenLatest().AutoUpdateCheckItem.Checked)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowStartsTheUpdaterBesideIt()
        Dim log As String = PlantProgram("Updater.exe")
        OpenLatest().Close()
        Assert.Equal({"Updater.exe"}, ReadLog(log))
        File.Delete(Functions.AppPath() & "Updater.exe")
    End Sub
End Class
