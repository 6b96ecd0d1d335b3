Imports System.IO
Imports Microsoft.Win32
Imports BradeLor
Imports BradeLor.VALDETIA.Functions
Imports LidorSystems.IntegralUI.Lists

''' <summary>
''' Opens the startup manager over Run values and a startup folder the test made (HKCU and the
''' folder live under the run's fresh HOME; HKLM values and keys it adds are removed after). The
''' registration nag the window may show at random, like its registration item, is answered with a
''' wrong key (Refusals counts them).
''' </summary>
Public MustInherit Class StartupTest
    Implements IDisposable

    Protected ReadOnly Folder As String = EntryStore.UserStartupFolder
    Protected ReadOnly DisabledFile As String = AppPath() & Messages._LOCATION_APPMGR_DISABLED
    Protected Refusals As Integer
    Private ReadOnly opened As New List(Of MainForm)
    Private ReadOnly machineValues As New List(Of String)
    ' The first part of the machine Run key missing before any test ran (Mono keeps opened keys per
    ' process, so this is looked up once).
    Private Shared ReadOnly createdMachineKey As String = FirstMissingMachineKey()

    Protected Sub New()
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        File.Delete(DisabledFile)
        Registry.CurrentUser.DeleteSubKeyTree(EntryStore.RunKey, False)
        WhenEverShown(Of frm_about)(Sub(about)
                                        Find(Of Control)(about, "text_orderid").Text = "someone@example.com"
                                        Find(Of Control)(about, "text_registration").Text = "0000-1111-2222"
                                        AnswerNext("No")
                                        Find(Of Button)(about, "btn_activate").PerformClick()
                                        Refusals += 1
                                    End Sub)
    End Sub

    Protected Function Open() As MainForm
        Dim f As New MainForm
        opened.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Protected Shared Function Row(ByVal f As MainForm, ByVal name As String) As ListViewItem
        Return f.ItemList.Items.FirstOrDefault(Function(item) item.SubItems(0).Text = name)
    End Function

    Protected Shared Sub UserRun(ByVal name As String, ByVal command As String)
        Registry.CurrentUser.CreateSubKey(EntryStore.RunKey).SetValue(name, command)
    End Sub

    Protected Shared Function UserRunValue(ByVal name As String) As Object
        Return Registry.CurrentUser.OpenSubKey(EntryStore.RunKey).GetValue(name)
    End Function

    Private Shared Function FirstMissingMachineKey() As String
        Dim path As String = ""
        For Each part As String In EntryStore.RunKey.Split("\"c)
            path = If(path = "", part, path & "\" & part)
            If Registry.LocalMachine.OpenSubKey(path) Is Nothing Then Return path
        Next
        Return Nothing
    End Function

    Protected Sub MachineRun(ByVal name As String, ByVal command As String)
        Registry.LocalMachine.CreateSubKey(EntryStore.RunKey).SetValue(name, command)
        machineValues.Add(name)
    End Sub

    Protected Shared Function MachineRunValue(ByVal name As String) As Object
        Return Registry.LocalMachine.OpenSubKey(EntryStore.RunKey).GetValue(name)
    End Function

    ''' <summary>A shortcut Name.lnk in the user's startup folder to a program file the test made.</summary>
    Protected Function Link(ByVal name As String) As String
        Dim target As String = Path.Combine(Home, name.ToLower & ".sh")
        File.WriteAllText(target, "")
        File.WriteAllLines(LinkFile(name), New String() {"TargetPath=" & target, "Arguments=--tray"})
        Return target
    End Function

    Protected Function LinkFile(ByVal name As String) As String
        Return Folder & "\" & name & ".lnk"
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As MainForm In opened
            f.Close()
        Next
        For Each name As String In machineValues
            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(EntryStore.RunKey, True)
            If key IsNot Nothing Then key.DeleteValue(name, False)
        Next
        If createdMachineKey IsNot Nothing Then Registry.LocalMachine.DeleteSubKeyTree(createdMachineKey, False)
    End Sub
End Class
