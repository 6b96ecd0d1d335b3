Imports System.IO
Imports Xunit
Imports DevExpress.XtraBars
Imports BradeLor
Imports BradeLor.VALDETIA

Public Class ListTests : Inherits StartupTest
    <Fact>
    Public Sub RunValuesAndShortcutsAreListedAndTheSelectedOneIsDescribed()
        UserRun("Updater", """C:\Program Files\Upd\upd.exe"" /silent")
        MachineRun("Agent", "C:\Agent\agent.exe -bg")
        Dim target As String = Link("Tool")
        Dim f As MainForm = Open()
        Assert.Equal(3, f.ItemList.Items.Count)
        Assert.Equal("3" & Messages._ITEM_, f.StatusItem2.Caption)
        Assert.True(Row(f, "Updater").Checked)
        Assert.Equal("C:\Program Files\Upd\upd.exe", Row(f, "Updater").SubItems(3).Text)
        Assert.Equal("HKCU | " & EntryStore.RunKey, Row(f, "Updater").SubItems(4).Text)
        Assert.Equal("HKLM | " & EntryStore.RunKey, Row(f, "Agent").SubItems(4).Text)
        Assert.Equal(target, Row(f, "Tool").SubItems(3).Text)
        Assert.Equal("Folder | " & Folder, Row(f, "Tool").SubItems(4).Text)

        Row(f, "Agent").Selected = True
        Assert.Equal("Agent", f.StatusLabel1.Text)
        Assert.Equal(Messages._PUBLISHER_UNKNOWN, f.StatusLabel2.Text)
        Assert.Equal(Messages._STATUS_ENABLED, f.HelpLink.Text)
        Assert.Equal(Messages._MAIN_CONTEXT_DETAILS & "C:\Agent\agent.exe -bg", f.StatusItem1.Caption)
        Assert.Equal(Messages.RunValueText, f.StatusLabel.Text)
        Row(f, "Tool").Selected = True
        Assert.Equal(Messages.UserShortcutText, f.StatusLabel.Text)
        Assert.Equal(Messages.PrimaryLocationText, f.DetailLabel.Text)
        Assert.NotNull(f.imgIcon.Image)
    End Sub
End Class

Public Class EnableDisableTests : Inherits StartupTest
    <Fact>
    Public Sub DisabledEntriesAreKeptAcrossARestartAndComeBackWhereTheyWere()
        UserRun("Updater", """C:\Program Files\Upd\upd.exe"" /silent")
        MachineRun("Agent", "C:\Agent\agent.exe -bg")
        Dim target As String = Link("Tool")
        Dim f As MainForm = Open()
        AnswerNext("Yes")
        f.tbareDisableAll.PerformClick()
        Assert.Null(UserRunValue("Updater"))
        Assert.Null(MachineRunValue("Agent"))
        Assert.False(File.Exists(LinkFile("Tool")))
        Assert.Equal(3, File.ReadAllLines(DisabledFile).Length)

        f.Close()
        f = Open()
        Assert.Equal(3, f.ItemList.Items.Count)
        Assert.True(f.ItemList.Items.All(Function(item) Not item.Checked))
        Row(f, "Agent").Selected = True
        Assert.Equal(Messages._SELECT_CONTEXT_DISABLED, f.ToolbarButton11.Caption)
        f.ToolbarButton11.PerformClick()
        Assert.Equal("C:\Agent\agent.exe -bg", MachineRunValue("Agent"))
        Assert.Equal(Messages._TOGGLE_CONTEXT_ENABLED, f.ToolbarButton11.Caption)
        Assert.Equal(2, File.ReadAllLines(DisabledFile).Length)
        AnswerNext("Yes")
        f.tbareEnableAll.PerformClick()
        Assert.Equal("""C:\Program Files\Upd\upd.exe"" /silent", UserRunValue("Updater"))
        Assert.Contains("TargetPath=" & target, File.ReadAllLines(LinkFile("Tool")))
        Assert.Equal("", File.ReadAllText(DisabledFile))

        f.Close()
        f = Open()
        Assert.Equal(3, f.ItemList.Items.Count)
        Assert.True(f.ItemList.Items.All(Function(item) item.Checked))
    End Sub
End Class

Public Class RemoveTests : Inherits StartupTest
    <Fact>
    Public Sub ALiveEntryIsDeletedAndADisabledOneLeavesTheList()
        UserRun("Updater", "C:\Upd\upd.exe")
        UserRun("Old", "C:\Old\old.exe")
        Link("Tool")
        Dim f As MainForm = Open()
        Row(f, "Old").Checked = False
        For Each name As String In New String() {"Updater", "Tool", "Old"}
            Row(f, name).Selected = True
            AnswerNext("Yes")
            f.ot.PerformClick()
            Assert.Null(Row(f, name))
        Next
        Assert.Equal(0, f.ItemList.Items.Count)
        Assert.Null(UserRunValue("Updater"))
        Assert.Null(UserRunValue("Old"))
        Assert.False(File.Exists(LinkFile("Tool")))
        Assert.Equal("", File.ReadAllText(DisabledFile))
    End Sub
End Class

Public Class DialogTests : Inherits StartupTest
    <Fact>
    Public Sub OptionsOkReloadsTheListAndDetailsShowTheSelectedEntry()
        Dim f As MainForm = Open()
        UserRun("Later", "C:\Later\later.exe /x")
        AnswerNext("OK")
        f.SettingsButton.PerformClick()
        Row(f, "Later").Selected = True
        Dim shown As String = ""
        WhenShown(Of EditEntryForm)(Sub(d)
                                        shown = d.pt.Text & "|" & d.ឳ.Text & "|" & d.ᙑ.Text
                                        d.OkButton.PerformClick()
                                    End Sub)
        f.ᝑᙂ.PerformClick()
        Assert.Equal("Later|C:\Later\later.exe /x|" & Messages.RunValueText, shown)
    End Sub
End Class

Public Class WebTests : Inherits StartupTest
    <Fact>
    Public Sub TheLookupGoesToTheBrowser()
        UserRun("Updater", """C:\Program Files\Upd\upd.exe"" /silent")
        Dim log As String = ClearedLog("xdg-open.log")
        Dim f As MainForm = Open()
        Row(f, "Updater").Selected = True
        Dim pages As String() = ClickEach(log, f.ᝋᙂ)
        Assert.StartsWith(Declares.Website, pages(0))
        Assert.Contains("Updater", pages(0))
        Assert.Contains("upd.exe", pages(0))
    End Sub
End Class

Public Class ToolTests : Inherits StartupTest
    <Fact>
    Public Sub TheRegistryEditorItemStartsTheSibling()
        Dim log As String = PlantProgram("RegistryEditor.exe")
        Open().ToolbarButton8.PerformClick()
        Assert.Equal(New String() {"RegistryEditor.exe"}, ReadLog(log, 1))
    End Sub
End Class

Public Class RegistrationTests : Inherits StartupTest
    <Fact>
    Public Sub WithoutAKeyTheWindowStaysUnregisteredAndAWrongKeyIsRefused()
        Dim f As MainForm = Open()
        Assert.Equal(Messages.AppTtlEval, f.Text)
        Assert.Equal(BarItemVisibility.Always, f.EvalItem1.Visibility)
        Dim before As Integer = Refusals
        f.ᣟ.PerformClick()
        Assert.Equal(before + 1, Refusals)
        Assert.Equal(Messages.AppTtlEval, f.Text)
        Assert.Equal(BarItemVisibility.Always, f.EvalItem3.Visibility)
        Assert.Equal("", f.ReadSetting(Messages.AppIDSec, Messages.AppRegID))
    End Sub
End Class
