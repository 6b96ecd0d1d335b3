Imports System.IO
Imports Xunit
Imports BradeLor.VALDETIA

Public Class ZDebug : Inherits UpdateTest
    <Fact>
    Public Sub Dbg()
        Serve(Functions.AppVersion())
        AnswerNext("OK")
        Dim f As UpdateForm = Open()
        WaitFor(Function() f.CloseButton.Text = "OK")
        f.AutoUpdateCheckItem.PerformClick()
        Console.WriteLine("after click: " & f.AutoUpdateCheckItem.Checked & " reg=" & Registry.RegIntegerRead("updater", "autocheck", 1))
        f.Dispose()
        AnswerNext("OK")
        f = Open()
        Console.WriteLine("after open: " & f.AutoUpdateCheckItem.Checked & " reg=" & Registry.RegIntegerRead("updater", "autocheck", 1))
        WaitFor(Function() f.CloseButton.Text = "OK")
        Console.WriteLine("after wait: " & f.AutoUpdateCheckItem.Checked & " reg=" & Registry.RegIntegerRead("updater", "autocheck", 1))
        AddHandler f.FormClosed, Sub() Console.WriteLine("closed event")
        AddHandler f.FormClosing, Sub() Console.WriteLine("closing event")
        AnswerNext("OK")
        f.CloseButton.PerformClick()
        Console.WriteLine("disposed " & f.IsDisposed)
    End Sub
End Class
