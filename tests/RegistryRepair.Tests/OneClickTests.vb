Imports Xunit
Imports System.Runtime.InteropServices

Public Class OneClickTests
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (ByVal display As IntPtr) As IntPtr
    Private Declare Function XQueryTree Lib "libX11.so.6" (ByVal display As IntPtr, ByVal w As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef children As IntPtr, ByRef count As Integer) As Integer
    Private Declare Function XFetchName Lib "libX11.so.6" (ByVal display As IntPtr, ByVal w As IntPtr, ByRef name As IntPtr) As Integer
    Private Declare Function XFree Lib "libX11.so.6" (ByVal data As IntPtr) As Integer
    Private Shared ReadOnly Display As IntPtr = XOpenDisplay(IntPtr.Zero)

    ''' <summary>The names of the display's top-level windows (Mono names a form's window by its text).</summary>
    Private Shared Function TopWindows() As Dictionary(Of IntPtr, String)
        Dim root, parent, children, name As IntPtr, count As Integer
        Dim names As New Dictionary(Of IntPtr, String)
        XQueryTree(Display, XDefaultRootWindow(Display), root, parent, children, count)
        For i As Integer = 0 To count - 1
            Dim w As IntPtr = Marshal.ReadIntPtr(children, i * IntPtr.Size)
            If XFetchName(Display, w, name) = 0 Then Continue For
            names(w) = Marshal.PtrToStringAnsi(name)
            XFree(name)
        Next
        If children <> IntPtr.Zero Then XFree(children)
        Return names
    End Function

    <Fact>
    Public Sub OneclickScansAndUnregisteredRepairsNothing()
        Seed() ' for Windir, the run's windir, where the regedit stand-in is
        ' The program runs as its own process over a home and a registry store of its own, where
        ' the regedit stand-in plants two broken entries.
        Dim home As String = IO.Path.Combine(OwnStore(), Guid.NewGuid.ToString("N")), store As String = IO.Path.Combine(home, "machine")
        IO.Directory.CreateDirectory(home)
        IO.File.WriteAllLines(IO.Path.Combine(home, "plant.reg"), {"REGEDIT4", "[HKEY_LOCAL_MACHINE\" & Uninstall & "\OrphanApp]", """DisplayName""=""Orphan App""", _
                                                                  "[HKEY_LOCAL_MACHINE\" & AppPaths & "\gone.exe]", "@=""C:\\gone\\gone.exe"""})
        Dim start = Function(file As String, args As String)
                        Dim info As New ProcessStartInfo("mono", """" & file & """ " & args) With {.UseShellExecute = False}
                        info.EnvironmentVariables("HOME") = home
                        info.EnvironmentVariables("MONO_REGISTRY_PATH") = store
                        info.EnvironmentVariables("windir") = home
                        Return Process.Start(info)
                    End Function
        start(IO.Path.Combine(Windir, "regedit.exe"), "/S """ & IO.Path.Combine(home, "plant.reg") & """").WaitForExit()
        Dim before As Dictionary(Of IntPtr, String) = TopWindows()
        Dim program As Process = start(GetType(jalnemex5_regrepair.frm_scanner).Assembly.Location, "/oneclick")
        Try
            ' The scan's end shows its count in the tray's balloon.
            WaitFor(Function() TopWindows().Any(Function(w) Not before.ContainsKey(w.Key) AndAlso w.Value.Contains("2 errors have been discovered")), 60)
        Finally
            program.Kill()
            program.WaitForExit()
        End Try
        ' Mono keeps a key as a folder, named in lower case, and makes or deletes it at once.
        Dim stored = Function(root As String, key As String) IO.Directory.Exists(IO.Path.Combine(root, key.ToLower.Replace("\"c, "/"c)))
        Assert.True(stored(store & "/LocalMachine", Uninstall & "\OrphanApp"))
        Assert.True(stored(store & "/LocalMachine", AppPaths & "\gone.exe"))
        Assert.True(stored(home & "/.mono/registry/CurrentUser", Suite))
        Assert.False(stored(home & "/.mono/registry/CurrentUser", Suite & "\RegistryRepair\Backup"))
    End Sub
End Class
