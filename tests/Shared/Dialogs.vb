''' <summary>
''' What the tests share: answering the modal dialogs the programs open, and the programs the
''' code starts.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Clicks, as soon as it shows, the button captioned Caption ("&amp;" ignored) on the next modal
    ''' dialog (message boxes included). Call it on the test's thread before the action that opens it.
    ''' </summary>
    Public Sub AnswerNext(ByVal Caption As String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       Dim button As Button = FindButton(f, Caption)
                                       If f.Modal AndAlso button IsNot Nothing Then
                                           timer.Stop()
                                           timer.Dispose()
                                           button.PerformClick()
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' The control named Name on Form (forms keep their designer fields Friend).
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal Form As Control, ByVal Name As String) As T
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    Private Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = caption Then Return CType(c, Button)
            Dim inner As Button = FindButton(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Puts a small program named FileName in Folder that records its name and command line in
    ''' Folder/started.log, and returns that log's path.
    ''' </summary>
    Public Function PlantProgram(ByVal Folder As String, ByVal FileName As String) As String
        Dim log As String = IO.Path.Combine(Folder, "started.log")
        Dim path As String = IO.Path.Combine(Folder, FileName)
        IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "l=" & FileName & "; for a in ""$@""; do l=""$l $a""; done; printf '%s\n' ""$l"" >> """ & log & """" & vbLf)
        Process.Start("chmod", "+x """ & path & """").WaitForExit()
        Return log
    End Function

    ''' <summary>
    ''' The lines a stand-in or planted program wrote to LogFile, waiting up to five seconds for Count.
    ''' </summary>
    Public Function ReadLog(ByVal LogFile As String, Optional ByVal Count As Integer = 1) As String()
        Dim until As Date = Now.AddSeconds(5)
        Do
            If IO.File.Exists(LogFile) Then
                Dim lines As String() = IO.File.ReadAllLines(LogFile)
                If lines.Length >= Count OrElse Now > until Then Return lines
            ElseIf Now > until Then
                Return New String() {}
            End If
            Threading.Thread.Sleep(100)
        Loop
    End Function
End Module
