Imports BradeLor.VALDETIA

''' <summary>
''' What the programs leave behind for a test to read: the records of the stand-ins in stubs/bin and
''' of the programs a test plants, and the registry. The whole suite runs in one HOME, one test
''' assembly after another, so a test clears a record before the action it reads it for.
''' </summary>
Public Module Records

    Public ReadOnly Home As String = Environment.GetEnvironmentVariable("HOME")
    ''' <summary>The suite's registry key under HKCU.</summary>
    Public ReadOnly Suite As String = Registry.SevenFixRegistry(False).TrimEnd("\"c)

    ''' <summary>
    ''' $HOME/Name, where a stand-in records what it was given (xdg-open.log, shutdown.log), cleared.
    ''' </summary>
    Public Function ClearedLog(ByVal Name As String) As String
        Dim path As String = IO.Path.Combine(Home, Name)
        IO.File.Delete(path)
        Return path
    End Function

    ''' <summary>
    ''' Puts small programs under FileNames in the programs' folder (the test's), each recording its
    ''' name and command line in started.log there; gives that log's path, cleared.
    ''' </summary>
    Public Function PlantProgram(ByVal ParamArray FileNames As String()) As String
        Dim folder As String = Functions.AppPath().TrimEnd("\"c)
        Dim log As String = IO.Path.Combine(folder, "started.log")
        For Each name As String In FileNames
            Dim path As String = IO.Path.Combine(folder, name)
            IO.File.WriteAllText(path, "#!/bin/sh" & vbLf & "l=" & name & "; for a in ""$@""; do l=""$l $a""; done; printf '%s\n' ""$l"" >> """ & log & """" & vbLf)
            Process.Start("chmod", "+x """ & path & """").WaitForExit()
        Next
        IO.File.Delete(log)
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

    ''' <summary>
    ''' Clicks each item, waiting for its line in LogFile (so the lines keep the clicks' order), and
    ''' gives the lines.
    ''' </summary>
    Public Function ClickEach(ByVal LogFile As String, ByVal ParamArray Items As Object()) As String()
        For i As Integer = 0 To Items.Length - 1
            Click(Items(i))
            ReadLog(LogFile, i + 1)
        Next
        Return ReadLog(LogFile, Items.Length)
    End Function

    Private _store As String

    ''' <summary>
    ''' A folder of this test process. Its first use sends the machine-wide registry (HKLM, HKCR) to
    ''' a store in it: Mono reads MONO_REGISTRY_PATH at the first machine-wide access, and the
    ''' programs the test starts inherit it.
    ''' </summary>
    Public Function OwnStore() As String
        If _store Is Nothing Then
            _store = IO.Path.Combine(IO.Path.GetTempPath(), "store" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(_store)
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(_store, "registry"))
        End If
        Return _store
    End Function
End Module
