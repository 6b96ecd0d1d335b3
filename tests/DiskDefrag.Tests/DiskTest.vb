Imports Xunit
Imports System.Reflection
Imports BradeLor.VALDETIA
Imports LidorSystems.IntegralUI.Lists

''' <summary>
''' Opens DiskDefrag's MainForm over a volume the test makes: a fresh folder that UDEFRAG_ROOT names,
''' so the root drive the form lists is that folder (for the scan as for the udefrag engine). Planted:
''' one file of each junk kind, ordinary files that must stay, and two fragmented files.
''' </summary>
Public MustInherit Class DiskTest
    Implements IDisposable

    Protected Shared ReadOnly Junk As String() = {"a.tmp", "b.temp", "e.bak", "sub" & IO.Path.DirectorySeparatorChar & "c.log", "d.old", "f.chk"}
    Protected Shared ReadOnly Kept As String() = {"keep.txt", "sub" & IO.Path.DirectorySeparatorChar & "keep.doc", "frag1.dat", "frag2.dat"}
    Protected ReadOnly Volume As String = IO.Path.Combine(IO.Path.GetTempPath(), "ddvol" & Guid.NewGuid.ToString("N"))
    Private ReadOnly opened As New List(Of MainForm)

    Protected Sub New()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Registry.SevenFixRegistry(False) & UiText.SettingsKey, False)
        IO.File.Delete(BrowserLog)
        IO.Directory.CreateDirectory(IO.Path.Combine(Volume, "sub"))
        For Each name As String In Junk.Concat(Kept.Take(2))
            IO.File.WriteAllText(IO.Path.Combine(Volume, name), name)
        Next
        ' Appends to two files in turn, each synced, leave both in pieces on most file systems.
        Using one As New IO.FileStream(IO.Path.Combine(Volume, Kept(2)), IO.FileMode.Create), two As New IO.FileStream(IO.Path.Combine(Volume, Kept(3)), IO.FileMode.Create)
            For i As Integer = 1 To 8
                one.Write(New Byte(4095) {}, 0, 4096) : one.Flush(True)
                two.Write(New Byte(4095) {}, 0, 4096) : two.Flush(True)
            Next
        End Using
        Environment.SetEnvironmentVariable("UDEFRAG_ROOT", Volume)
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

    Protected Shared Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner, Nothing), T)
    End Function

    Protected Shared Sub Click(ByVal form As Form, ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    Protected Shared Sub ClickLink(ByVal form As Form, ByVal name As String)
        Dim link As LinkLabel = Find(Of LinkLabel)(form, name)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Runs the scan in Mode (0 scan and analyse, 1 scan, 2 analyse) and waits for its end.</summary>
    Protected Shared Sub Scan(ByVal form As MainForm, ByVal mode As Integer, Optional ByVal abort As Boolean = False)
        Find(Of ComboBox)(form, "ScanModeCombo").SelectedIndex = mode
        Click(form, "ScanButton")
        If abort Then Click(form, "CancelButton")
        Dim worker As ComponentModel.BackgroundWorker = Part(Of ComponentModel.BackgroundWorker)(form, "AnalysisWorker")
        WaitFor(Function() Not worker.IsBusy AndAlso (Page(form, "SummaryPanel") OrElse Page(form, "MainPanel")))
    End Sub

    Protected Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(30)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(done())
    End Sub

    ''' <summary>Runs Action on the next form of type T that opens (a modal dialog included).</summary>
    Protected Shared Sub WhenShown(Of TForm As Form)(ByVal action As Action(Of TForm))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is TForm AndAlso f.Visible Then
                                           timer.Stop()
                                           timer.Dispose()
                                           action(CType(f, TForm))
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Protected Shared Function Texts(ByVal item As ListViewItem) As String()
        Return item.SubItems.Cast(Of ListViewSubItem).Select(Function(s) s.Text).ToArray()
    End Function

    ''' <summary>The addresses the browser stand-in was given, waiting for Count of them.</summary>
    Protected Shared Function Browsed(ByVal count As Integer) As String()
        Return ReadLog(BrowserLog, count)
    End Function

    Private Shared ReadOnly BrowserLog As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As MainForm In opened
            If Not form.IsDisposed Then form.Close()
        Next
        Environment.SetEnvironmentVariable("UDEFRAG_ROOT", Nothing)
        IO.Directory.Delete(Volume, True)
    End Sub
End Class
