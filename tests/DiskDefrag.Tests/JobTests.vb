Imports Xunit
Imports BradeLor.VALDETIA
Imports LidorSystems.IntegralUI.Lists
Imports udefrag_wrapper

Public Class StartTests : Inherits DiskTest
    <Fact>
    Public Sub TheVolumeIsListedAndSavedChoicesComeBack()
        Dim first As MainForm = Open()
        Dim drive As New IO.DriveInfo("/")
        Dim label As String = If(drive.VolumeLabel = "", UiText.LocalDiskText, drive.VolumeLabel) & " (" & drive.Name & ")"
        Assert.Equal({label, Common.ConvertBytes(drive.TotalSize, convTo.MB, True)}, Texts(VolumeRow(first)).Take(2).ToArray())
        Scan(first, 1)
        first.Location = New Point(40, 30)
        first.Close()
        ' The scan stored the drive's choice (1); what a scan with it unchecked stores is read back too.
        Assert.Equal(1, Registry.RegIntegerRead(UiText.DriveSelectionKey1, label, 0))
        Registry.RegIntegerWrite(UiText.DriveSelectionKey1, label, 0)
        Dim again As MainForm = Open(only:=False)
        Assert.Equal(1, Find(Of ComboBox)(again, "ScanModeCombo").SelectedIndex)
        Assert.Equal(New Point(40, 30), again.Location)
        Assert.False(VolumeRow(again).Checked)
    End Sub

    <Fact>
    Public Sub SelectAllAndNoneCheckEveryDrive()
        Dim form As MainForm = Open()
        Find(Of CheckBox)(form, "SelectNoneCheck").Checked = True
        Assert.Empty(Drives(form).CheckedItems)
        Find(Of CheckBox)(form, "SelectAllCheck").Checked = False
        Assert.Equal(Drives(form).Items.Count, Drives(form).CheckedItems.Count)
    End Sub
End Class

Public Class ScanTests : Inherits DiskTest
    <Fact>
    Public Sub TheScanFindsExactlyThePlantedJunkFiles()
        Dim form As MainForm = Open()
        Scan(form, 1)
        Dim size As Long = Junk.Sum(Function(n) New IO.FileInfo(IO.Path.Combine(Volume, n)).Length)
        Dim rows = Summary(form).Items.Cast(Of ListViewItem).ToArray()
        Assert.Equal({"6 files", Common.ConvertBytes(size, convTo.MB, True) & " in total"}, Texts(rows.Single()))
        Assert.Equal(UiText.CleanupGroupHeader, rows(0).Group.HeaderText)
    End Sub

    <Fact>
    Public Sub AnalysisShowsTheEngineFigureForEachCheckedDrive()
        Dim form As MainForm = Open()
        Scan(form, 0)
        Dim expected As String = String.Format(UiText.EstimatedFreeFormat, Udefrag.AnalyzeVolume(Volume, Nothing, Nothing) * 4.2)
        Dim rows = Summary(form).Items.Cast(Of ListViewItem).ToArray()
        Assert.Equal(2, rows.Length)
        Assert.Equal(expected, Texts(rows(1))(1))
        Assert.Equal(UiText.DriveGroupName, rows(1).Group.HeaderText)
        Dim bar = Find(Of DevExpress.XtraEditors.ProgressBarControl)(form, "ProgressBar")
        Assert.Equal({100, 100}, {bar.Position, bar.Properties.Maximum})
    End Sub

    <Fact>
    Public Sub AnalyseOnlyListsTheDrivesAndAScanOnlyRunDoesNotStickToTheNextOne()
        Dim form As MainForm = Open()
        Scan(form, 2)
        Assert.Equal({UiText.DriveGroupName}, Summary(form).Items.Cast(Of ListViewItem).Select(Function(i) i.Group.HeaderText).ToArray())
        Scan(form, 1)
        Assert.Single(Summary(form).Items)
        Scan(form, 0)
        Assert.Equal(2, Summary(form).Items.Count)
    End Sub

    <Fact>
    Public Sub AnEngineErrorIsShownAndTheSummaryStillComes()
        For Each name As String In IO.Directory.GetFileSystemEntries(Volume)
            If IO.Directory.Exists(name) Then IO.Directory.Delete(name, True) Else IO.File.Delete(name)
        Next
        Dim form As MainForm = Open()
        AnswerNext("OK")
        Scan(form, 0)
        Assert.Equal("Invalid number of files found: 0", Texts(Summary(form).Items(1))(1))
    End Sub

    <Fact>
    Public Sub AbortStopsTheScanAndShowsTheStartPage()
        Dim form As MainForm = Open()
        Scan(form, 0, abort:=True)
        Assert.True(Page(form, "MainPanel"))
        Assert.False(Page(form, "SummaryPanel"))
        Assert.Empty(Summary(form).Items)
    End Sub
End Class

Public Class ResultTests : Inherits DiskTest
    <Fact>
    Public Sub DetailsListTheFoundFilesAndTheDriveRowShowsItsInfo()
        Dim form As MainForm = Open()
        Scan(form, 0)
        Dim listed As String()() = Nothing
        WhenShown(Of StatisticsForm)(Sub(list)
                                         listed = Find(Of ListView)(list, "FileList").Items.Cast(Of ListViewItem).Select(Function(i) Texts(i)).ToArray()
                                     End Sub)
        Summary(form).Items(0).Selected = True
        Click(form, "DetailsLink")
        Dim expected = Junk.Select(Function(n) IO.Path.Combine(Volume, n)).Select(Function(p) {IO.Path.GetFileName(p), Common.ConvertBytes(New IO.FileInfo(p).Length, convTo.MB, True), IO.Path.GetExtension(p).Substring(1).ToUpper() & " File", IO.Path.GetDirectoryName(p)})
        Assert.Equal(expected.OrderBy(Function(r) r(0)).ToArray(), listed.OrderBy(Function(r) r(0)).ToArray())

        Summary(form).Items(0).Selected = False
        Summary(form).Items(1).Selected = True
        AnswerNext("Close")
        Click(form, "DetailsLink")
        Assert.Empty(Application.OpenForms.OfType(Of BradeLor.ddxMsg))
    End Sub

    <Fact>
    Public Sub TheSummaryAndStartPagesAreReachedAgain()
        Dim form As MainForm = Open()
        Scan(form, 1)
        AnswerNext("Yes")
        Click(form, "CleanupButton")
        Assert.True(Page(form, "MainPanel"))
        Click(form, "ReturnButton")
        Assert.True(Page(form, "SummaryPanel"))
        AnswerNext("Yes")
        Click(form, "StopButton")
        Assert.True(form.IsDisposed)
    End Sub
End Class

Public Class CleanTests : Inherits DiskTest
    <Fact>
    Public Sub WithoutAKeyTheCleanIsRefusedAndOffersThePurchasePage()
        Dim form As MainForm = Open()
        Scan(form, 0)
        AnswerNext("Yes")
        Click(form, "DeleteButton")
        Assert.Equal({Declares.Website & BradeLor.frm_about.page_purchase}, ReadLog(Pages, 1))
        Assert.All(Junk, Sub(n) Assert.True(IO.File.Exists(IO.Path.Combine(Volume, n))))
    End Sub

    <Fact>
    Public Sub BehindTheCheckTheJunkIsDeletedTheTrashEmptiedAndTheDriveDefragmented()
        Dim trash As String = IO.Path.Combine(Home, ".local/share/Trash/files/old.txt")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(trash))
        IO.File.WriteAllText(trash, "x")
        Dim form As MainForm = Open()
        Scan(form, 0)
        AnswerNext("OK")
        form.CleanAndDefrag()
        Assert.All(Junk, Sub(n) Assert.False(IO.File.Exists(IO.Path.Combine(Volume, n))))
        Assert.All(Kept, Sub(n) Assert.True(IO.File.Exists(IO.Path.Combine(Volume, n))))
        Assert.False(IO.File.Exists(trash))
        Assert.Equal(100, Find(Of DevExpress.XtraEditors.ProgressBarControl)(form, "FileProgressBar").Position)
        Assert.Equal("Analysis Complete.", Part(Of DevExpress.XtraBars.BarStaticItem)(form, "StatusItem").Caption)
    End Sub
End Class

Public Class LinkTests : Inherits DiskTest
    <Fact>
    Public Sub OptionsOpenTheRegistrationAndHelpAndWebsiteAreBrowsed()
        Dim form As MainForm = Open()
        Dim shown As Boolean
        WhenShown(Of BradeLor.frm_about)(Sub(about) shown = True)
        Click(form, "OptionsButton")
        Assert.True(shown)
        Click(form, "HelpButton")
        AnswerNext("OK")
        Click(form, "WarningLink")
        Dim browsed As String() = ReadLog(Pages, 2).OrderBy(Function(p) p, StringComparer.Ordinal).ToArray()
        Assert.EndsWith("userguide.html", browsed(0))
        Assert.Equal(Declares.Website, browsed(1))
    End Sub
End Class

Public Class OneClickTests : Inherits DiskTest
    <Fact>
    Public Sub AnUnregisteredOneClickRunScansAnalysesAndStopsAtTheRefusal()
        Dim form As MainForm = Open()
        ' What Load does when started with UiText.MinimizedArgument, the hub's "/oneclick".
        form.startMinimized = True
        AnswerNext("Yes")
        Scan(form, 0)
        Assert.Equal(2, Summary(form).Items.Count)
        Assert.Equal({Declares.Website & BradeLor.frm_about.page_purchase}, ReadLog(Pages, 1))
        Assert.All(Junk, Sub(n) Assert.True(IO.File.Exists(IO.Path.Combine(Volume, n))))
        Assert.False(form.IsDisposed)
    End Sub
End Class
