Imports System.Reflection
Imports BradeLor.VALDETIA
Imports melmenix

''' <summary>
''' Opens the hub (start) the way the program does and reaches its parts: the designer's items are
''' Friend, so they are found by name.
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
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(Registry.SevenFixRegistry(False).TrimEnd("\"c), False)
        Registry.RegIntegerWrite("Settings", "Confirm_Exit", 0)
    End Sub

    Protected Function Open() As start
        Dim hub As New start
        opened.Add(hub)
        hub.Show()
        Application.DoEvents()
        Return hub
    End Function

    Protected Shared Function Part(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(owner, Nothing), T)
    End Function

    ''' <summary>
    ''' Does what the user's click on the named bar item, tray item, link or picture does.
    ''' </summary>
    Protected Shared Sub Click(ByVal hub As start, ByVal ParamArray names As String())
        For Each name As String In names
            Dim target As Object = Part(Of Object)(hub, name)
            If TypeOf target Is DevExpress.XtraBars.BarItem Then
                CType(target, DevExpress.XtraBars.BarItem).PerformClick()
            ElseIf TypeOf target Is ToolStripItem Then
                CType(target, ToolStripItem).PerformClick()
            ElseIf TypeOf target Is LinkLabel Then
                Raise(target, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(CType(target, LinkLabel).Links(0)))
            Else
                Raise(target, "OnClick", EventArgs.Empty)
            End If
        Next
    End Sub

    Protected Shared Sub Raise(ByVal control As Object, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>
    ''' Runs Action on the next form of type T that opens (a modal dialog included).
    ''' </summary>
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

    Protected Shared Function Planted(ByVal ParamArray programs As String()) As String
        Dim folder As String = Functions.AppPath().TrimEnd("\"c)
        Dim log As String = ""
        For Each program As String In programs
            log = PlantProgram(folder, program)
        Next
        If IO.File.Exists(log) Then IO.File.Delete(log)
        Return log
    End Function

    Protected Shared Function Browsed() As String
        Return IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "xdg-open.log")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.RegIntegerWrite("Settings", "Confirm_Exit", 0)
        For Each hub As start In opened
            If Not hub.IsDisposed Then hub.Close()
        Next
    End Sub
End Class
