Imports System.IO
Imports System.Reflection
Imports BradeLor.VALDETIA

''' <summary>
''' Serves a copy of stubs/update-server on a free port (Declares.Website points at it), its
''' manifest offering the version a test names, and opens UpdateForm as CheckUpdates.exe does.
''' </summary>
Public MustInherit Class UpdateTest
    Implements IDisposable

    Protected Shared ReadOnly Site As String = StartServer()
    Protected Shared ReadOnly Newer As String = (New Version(Functions.AppVersion()).Major + 1) & ".0.0"
    Private Shared served As String
    Private ReadOnly opened As New List(Of UpdateForm)

    Protected Sub New()
        Declares.Website = Site
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Suite & "\updater", False)
        File.Delete(Functions.AppPath() & "Update.ddx")
    End Sub

    Private Shared Function StartServer() As String
        served = Path.Combine(Path.GetTempPath(), "update-server-" & Guid.NewGuid().ToString("N"))
        My.Computer.FileSystem.CopyDirectory(Functions.AppPath() & "update-server", served)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        ' The server ends when the test run does (its input closes), however the run ends.
        Dim server As Process = Process.Start(New ProcessStartInfo("sh", "-c 'python3 -m http.server " & port & " --bind 127.0.0.1 --directory """ & served & """ & read x; kill $!'") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardError = True})
        server.BeginErrorReadLine()
        Dim address As String = "http://localhost:" & port & "/"
        For i As Integer = 1 To 50
            Try
                Call New Net.WebClient().DownloadString(address & "update/notes.html")
                Exit For
            Catch ex As Net.WebException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return address
    End Function

    ''' <summary>
    ''' The manifest offers Version, at this server's address.
    ''' </summary>
    Protected Shared Sub Serve(ByVal Version As String)
        Dim text As String = File.ReadAllText(Functions.AppPath() & "update-server/update/manifest.xml").Replace("<latest>1.1.0<", "<latest>" & Version & "<").Replace("http://localhost:8765/", Site)
        File.WriteAllText(Path.Combine(served, "update/manifest.xml"), text)
    End Sub

    ''' <summary>
    ''' Opens the window; Silent stands for the /silent argument.
    ''' </summary>
    Protected Function Open(Optional ByVal Silent As Boolean = False) As UpdateForm
        Dim f As New UpdateForm
        opened.Add(f)
        GetType(UpdateForm).GetField("silentRun", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, Silent)
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Opens the window over a manifest offering this version, and answers that it is the latest.
    ''' </summary>
    Protected Function OpenLatest() As UpdateForm
        Serve(Functions.AppVersion())
        AnswerNext("OK")
        Dim f As UpdateForm = Open()
        WaitFor(Function() f.CloseButton.Text = Platform.Tracking.Content.updates.close)
        Return f
    End Function

    ''' <summary>
    ''' Opens the window over a manifest offering a newer version, and answers No when it asks to
    ''' download it at once.
    ''' </summary>
    Protected Function OpenNewer() As UpdateForm
        Serve(Newer)
        AnswerNext("No")
        Dim f As UpdateForm = Open()
        WaitFor(Function() f.DownloadButton.Enabled)
        Return f
    End Function

    Protected Shared Function LastCheck() As Integer
        Return Registry.RegIntegerRead("updater", "lastcheck", 0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As UpdateForm In opened
            If Not f.IsDisposed Then f.Dispose()
        Next
    End Sub
End Class
