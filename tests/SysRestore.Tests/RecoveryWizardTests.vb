Imports Xunit
Imports BradeLor.VALDETIA
Imports ComponentOwl.BetterListView
Imports jalnemex_sysrestore

' Each test starts with an empty System Restore store ($HOME/.systemrestore, the stand-in's own).
Public Class RecoveryWizardTests
    Private ReadOnly home As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    Private ReadOnly store As String = IO.Path.Combine(home, ".systemrestore")

    Public Sub New()
        If IO.Directory.Exists(store) Then IO.Directory.Delete(store, True)
    End Sub

    ''' <summary>Runs Action on the next modal form of type T as soon as it shows.</summary>
    Private Shared Sub OnNextModal(Of T As Form)(ByVal Action As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Modal AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           Action(CType(f, T))
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Shared Sub ClickLink(ByVal Form As Form, ByVal Name As String)
        Dim link As LinkLabel = Find(Of LinkLabel)(Form, Name)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Uses the menu item Caption under the main menu's Menu (captions without "&amp;").</summary>
    Private Shared Sub ClickMenu(ByVal Form As Form, ByVal Menu As String, ByVal Caption As String)
        Dim strip As MenuStrip = Form.MainMenuStrip
        For Each top As ToolStripItem In strip.Items
            If top.Text.Replace("&", "") <> Menu Then Continue For
            For Each item As ToolStripItem In CType(top, ToolStripDropDownItem).DropDownItems
                If item.Text.Replace("&", "") = Caption Then item.PerformClick() : Exit Sub
            Next
        Next
        Throw New ArgumentException(Menu & " > " & Caption)
    End Sub

    Private Shared Function StatusText(ByVal Form As Form) As String
        Return String.Join("|", Find(Of StatusStrip)(Form, "Status bar").Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
    End Function

    Private Shared Sub CreateBackup(ByVal Form As frm_restore, ByVal Title As String)
        OnNextModal(Of frm_add)(Sub(add)
                                    Find(Of Control)(add, "txt_title").Text = Title
                                    Find(Of Button)(add, "btn_create").PerformClick()
                                End Sub)
        AnswerNext("OK")
        ClickLink(Form, "LinkLabel1")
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
        Dim shutdownLog As String = IO.Path.Combine(home, "shutdown.log")
        If IO.File.Exists(shutdownLog) Then IO.File.Delete(shutdownLog)
        Using form As New frm_restore
            form.Show()
            CreateBackup(form, "One")
            CreateBackup(form, "Two")
            ' Nothing selected: the wizard says so and restores nothing.
            AnswerNext("OK")
            Find(Of Button)(form, "SimpleButton2").PerformClick()
            Assert.False(IO.File.Exists(IO.Path.Combine(store, "restore.log")))

            Dim second As ListViewItem = Find(Of BetterListView)(form, "ListView1").Items(1)
            second.Selected = True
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
        Dim folder As String = Functions.AppPath().TrimEnd("\"c)
        Dim log As String = PlantProgram(folder, "StartCenter.exe")
        PlantProgram(folder, "RegistryEditor.exe")
        If IO.File.Exists(log) Then IO.File.Delete(log)
        Using form As New frm_restore
            form.Show()
            ClickMenu(form, "Other Tools", "Start Center")
            ReadLog(log, 1)
            ClickMenu(form, "Other Tools", "Registry Editor")
            Assert.Equal({"StartCenter.exe", "RegistryEditor.exe"}, ReadLog(log, 2))
        End Using
    End Sub

    <Fact>
    Public Sub WebPagesAndHelpGoToTheBrowser()
        Dim log As String = IO.Path.Combine(home, "xdg-open.log")
        If IO.File.Exists(log) Then IO.File.Delete(log)
        Using form As New frm_restore
            form.Show()
            ClickMenu(form, "Help", "Homepage")
            ReadLog(log, 1)
            ClickMenu(form, "Help", "Help Contents")
            Dim lines As String() = ReadLog(log, 2)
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
            OnNextModal(Of BradeLor.frm_about)(Sub(about)
                                                  Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
                                                  Find(Of Control)(about, "text_registration").Text = "1234-5678-9012"
                                                  AnswerNext("No")
                                                  Find(Of Button)(about, "btn_activate").PerformClick()
                                                  result = about.DialogResult
                                              End Sub)
            ClickMenu(form, "File", "Enter Registration")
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
