Imports BradeLor.VALDETIA
Imports LidorSystems.IntegralUI.Lists

''' <summary>
''' Opens DiskDefrag's MainForm over a volume the test makes (MakeVolume), so the root drive the form
''' lists is that folder (for the scan as for the udefrag engine). Planted: one file of each junk
''' kind, ordinary files that must stay, and two fragmented files.
''' </summary>
Public MustInherit Class DiskTest
    Implements IDisposable

    Protected Shared ReadOnly Junk As String() = {"a.tmp", "b.temp", "e.bak", "sub" & IO.Path.DirectorySeparatorChar & "c.log", "d.old", "f.chk"}
    Protected Shared ReadOnly Kept As String() = {"keep.txt", "sub" & IO.Path.DirectorySeparatorChar & "keep.doc", "frag1.dat", "frag2.dat"}
    Protected ReadOnly Volume As String = MakeVolume(Junk.Concat(Kept.Take(2)).ToArray())
    ''' <summary>The addresses the browser stand-in was given.</summary>
    Protected ReadOnly Pages As String = ClearedLog("xdg-open.log")
    Private ReadOnly opened As New List(Of MainForm)

    Protected Sub New()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Suite & "\" & UiText.SettingsKey, False)
    End Sub

    ''' <summary>The main window as the program starts it; with Only, the test's volume is the one drive checked.</summary>
    Protected Function Open(Optional ByVal only As Boolean = True) As MainForm
        Dim form As New MainForm
        opened.Add(form)
        form.Show()
        Application.DoEvents()
        For Each item As ListViewItem In Drives(form).Items
            If only Then item.Checked = CStr(item.Tag) = Volume
        Next
        Return form
    End Function

    Protected Function VolumeRow(ByVal form As MainForm) As ListViewItem
        Return Drives(form).Items.Cast(Of ListViewItem).Single(Function(i) CStr(i.Tag) = Volume)
    End Function

    Protected Shared Function Drives(ByVal form As MainForm) As ListView
        Return Find(Of ListView)(form, "FolderListView")
    End Function

    Protected Shared Function Summary(ByVal form As MainForm) As ListView
        Return Find(Of ListView)(form, "SummaryListView")
    End Function

    Protected Shared Function Page(ByVal form As MainForm, ByVal name As String) As Boolean
        Return Find(Of Control)(form, name).Left = 0
    End Function

    ''' <summary>Runs the scan in Mode (0 scan and analyse, 1 scan, 2 analyse) and waits for its end.</summary>
    Protected Shared Sub Scan(ByVal form As MainForm, ByVal mode As Integer, Optional ByVal abort As Boolean = False)
        Find(Of ComboBox)(form, "ScanModeCombo").SelectedIndex = mode
        Click(form, "ScanButton")
        If abort Then Click(form, "CancelButton")
        Dim worker As ComponentModel.BackgroundWorker = Part(Of ComponentModel.BackgroundWorker)(form, "AnalysisWorker")
        WaitFor(Function() Not worker.IsBusy AndAlso (Page(form, "SummaryPanel") OrElse Page(form, "MainPanel")))
    End Sub

    Protected Shared Function Texts(ByVal item As ListViewItem) As String()
        Return item.SubItems.Cast(Of ListViewSubItem).Select(Function(s) s.Text).ToArray()
    End Function


    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As MainForm In opened
            If Not form.IsDisposed Then form.Close()
        Next
        Environment.SetEnvironmentVariable("UDEFRAG_ROOT", Nothing)
        IO.Directory.Delete(Volume, True)
    End Sub
End Class
