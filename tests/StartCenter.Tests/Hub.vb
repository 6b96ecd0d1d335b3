Imports BradeLor.VALDETIA
Imports melmenix

''' <summary>
''' Opens the hub (start) the way the program does, over the suite's registry key emptied.
''' </summary>
Public MustInherit Class HubTest
    Implements IDisposable

    Private ReadOnly opened As New List(Of start)

    Shared Sub New()
        ' Under Mono a hub whose handle was recreated while hidden (the taskbar setting) still gets
        ' paint and mouse messages after it is closed; they reach the disposed form.
        AddHandler Application.ThreadException, Sub(o, e)
                                                    If Not TypeOf e.Exception Is ObjectDisposedException Then Throw e.Exception
                                                End Sub
    End Sub

    Protected Sub New()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Suite, False)
        Registry.RegIntegerWrite("Settings", "Confirm_Exit", 0)
    End Sub

    Protected Function Open() As start
        Dim hub As New start
        opened.Add(hub)
        hub.Show()
        Application.DoEvents()
        Return hub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.RegIntegerWrite("Settings", "Confirm_Exit", 0)
        For Each hub As start In opened
            If Not hub.IsDisposed Then hub.Close()
        Next
    End Sub
End Class
