Imports Xunit
Imports BradeLor.VALDETIA
Imports ComponentOwl.BetterListView
Imports jalnemex_sysrestore

' Each test starts with an empty System Restore store ($HOME/.systemrestore, the stand-in's own).
Public Class RecoveryWizardTests
    Private ReadOnly store As String = IO.Path.Combine(Home, ".systemrestore")

    Public Sub New()
        If IO.Directory.Exists(store) Then IO.Directory.Delete(store, True)
    End Sub

    ''' <summary>The menu item Caption under the main menu's Menu (captions without "&amp;").</summary>
    Private Shared Function MenuItem(ByVal Form As Form, ByVal Menu As String, ByVal Caption As String) As ToolStripItem
        For Each top As ToolStripItem In Form.MainMenuStrip.Items
            If top.Text.Replace("&", "") <> Menu Then Continue For
            For Each item As ToolStripItem In CType(top, ToolStripDropDownItem).DropDownItems
                If item.Text.Replace("&", "") = Caption Then Return item
            Next
        Next
        Throw New ArgumentException(Menu & " > " & Caption)
    End Function

    Private Shared Function StatusText(ByVal Form As Form) As String
        Return String.Join("|", Find(Of StatusStrip)(Form, "Status bar").Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
    End Function

    Private Shared Sub CreateBackup(ByVal Form As frm_restore, ByVal Title As String)
        WhenShown(Of frm_add)(Sub(add)
                                  Find(Of Control)(add, "txt_title").Text = Title
                                  Find(Of Button)(add, "btn_create").PerformClick()
                              End Sub)
        AnswerNext("OK")
        Click(Form, "LinkLabel1")
    End Sub

    <Fact>
    Public Sub BackupsMadeInTheWizardAreListedWithTitleAndTimeAfterARestart()
        ' A point that another program made, without the suite's prefix, is not listed.
        GetObject("winmgmts:\\.\root\default:SystemRestore").CreateRestorePoint("Installed a driver @ 1/1/2020", 0, 100)
        Dim before As Date = Now.AddSeconds(-1)
        Using first As New frm_restore
            first.Show()
            CreateBackup(first, "Before cleanup")
            CreateBackup(first, "Second")
            Assert.Equal(2, Find(Of BetterListView)(first, "ListView1").Items.Count)
        End Using
        Using again As New frm_restore
            again.Show()
            Dim items = Find(Of BetterListView)(again, "ListView1").Items.Cast(Of ListViewItem).ToArray()
            Assert.Equal({"Before cleanup", "Second"}, items.Select(Function(i) i.Text.Substring(i.Text.IndexOf(" - ") + 3)).ToArray())
            For Each item In items
                Assert.InRange(CDate(item.SubItems(1).Text), before, Now)
            Next
            Assert.Contains("2 Backups Discovered", StatusText(again))
        End Using
    End Sub

    <Fact>
    Public Sub RestoringTheSelectedBackupAsksTheServiceAndRequestsARestart()
        Dim shutdownLog As String = ClearedLog("shutdown.log")
        Using form As New frm_restore
            form.Show()
            CreateBackup(form, "One")
            CreateBackup(form, "Two")
            ' Nothing selected: the wizard says so and restores nothing.
            AnswerNext("OK")
            Find(Of Button)(form, "SimpleButton2").PerformClick()
            Assert.False(IO.File.Exists(IO.Path.Combine(store, "restore.log")))

            ' The service refuses a point that is gone, or fails: the wizard says so and does not restart.
            Dim points As String = IO.Path.Combine(store, "points.txt")
            IO.File.WriteAllLines(points, IO.File.ReadAllLines(points).Skip(1).ToArray())
            Dim first As ListViewItem = Find(Of BetterListView)(form, "ListView1").Items(0)
            first.Selected = True
            AnswerNext("Yes")
            Dim failed As Func(Of String) = AnswerNext("OK")
            Find(Of Button)(form, "SimpleButton2").PerformClick()
            Assert.Equal("Recovery Failed", failed())
            IO.Directory.CreateDirectory(IO.Path.Combine(store, "restore.log"))
            first.Selected = False
            Dim second As ListViewItem = Find(Of BetterListView)(form, "ListView1").Items(1)
            second.Selected = True
            AnswerNext("Yes")
            failed = AnswerNext("OK")
            Find(Of Button)(form, "SimpleButton2").PerformClick()
            Assert.Equal("Recovery Failed", failed())
            IO.Directory.Delete(IO.Path.Combine(store, "restore.log"))

            AnswerNext("Yes")
            AnswerNext("OK")
            Find(Of Button)(form, "SimpleButton2").PerformClick()
            Assert.Equal(2, CInt(second.Tag))
            Assert.StartsWith("2" & vbTab, IO.File.ReadAllLines(IO.Path.Combine(store, "restore.log")).Single())
            Assert.Equal({"-r -t 15"}, ReadLog(shutdownLog))
        End Using
    End Sub

    <Fact>
    Public Sub OtherToolsStartTheSiblingPrograms()
        Dim log As String = PlantProgram("StartCenter.exe", "RegistryEditor.exe")
        Using form As New frm_restore
            form.Show()
            Assert.Equal({"StartCenter.exe", "RegistryEditor.exe"}, ClickEach(log, MenuItem(form, "Other Tools", "Start Center"), MenuItem(form, "Other Tools", "Registry Editor")))
        End Using
    End Sub

    <Fact>
    Public Sub WebPagesAndHelpGoToTheBrowser()
        Dim log As String = ClearedLog("xdg-open.log")
        Using form As New frm_restore
            form.Show()
            Dim lines As String() = ClickEach(log, MenuItem(form, "Help", "Homepage"), MenuItem(form, "Help", "Help Contents"))
            Assert.StartsWith(Declares.Website, lines(0))
            Assert.EndsWith("userguide.html", lines(1))
        End Using
    End Sub

    <Fact>
    Public Sub AWrongRegistrationKeyIsRefused()
        Dim settings As String = Functions.AppPath() & BradeLor.frm_about.settingfile
        Using form As New frm_restore
            form.Show()
            Dim result As DialogResult = DialogResult.None
            WhenShown(Of BradeLor.frm_about)(Sub(about)
                                                 Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
                                                 Find(Of Control)(about, "text_registration").Text = "1234-5678-9012"
                                                 AnswerNext("No")
                                                 Find(Of Button)(about, "btn_activate").PerformClick()
                                                 result = about.DialogResult
                                             End Sub)
            MenuItem(form, "File", "Enter Registration").PerformClick()
            Assert.Equal(DialogResult.Cancel, result)
            Assert.False(IO.File.Exists(settings) AndAlso IO.File.ReadAllText(settings).Contains("1234"))
        End Using
    End Sub

    <Fact>
    Public Sub CreateRestorePointOffersToTurnSystemRestoreOnWhenItIsOff()
        Dim service As Object = GetObject("winmgmts:\\.\root\default")
        IO.Directory.CreateDirectory(store)
        IO.File.WriteAllText(IO.Path.Combine(store, "off"), "")
        AnswerNext("No")
        Assert.False(Functions.CreateRestorePoint("Refused", False))
        Assert.Empty(service.InstancesOf("SystemRestore"))
        AnswerNext("Yes")
        Assert.True(Functions.CreateRestorePoint("Accepted", False))
        AnswerNext("OK")
        Assert.True(Functions.CreateRestorePoint("Again", True))
        Assert.Equal({"Accepted", "Again"}, CType(service.InstancesOf("SystemRestore"), IEnumerable).Cast(Of Object).Select(Function(p) CStr(p.Description)).ToArray())
    End Sub
End Class
