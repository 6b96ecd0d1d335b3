''' <summary>
''' The update check the programs offer: it starts the suite's update checker (CheckUpdates.exe),
''' which runs as its own program.
''' </summary>
Public Class checkupdates

    ''' <summary>
    ''' What the caller does after the check: True (Yes) ends the caller. True and Yes are the same
    ''' value under the names the callers use.
    ''' </summary>
    Public Enum KillApp
        [False] = 0
        [True] = 1
        Yes = [True]
    End Enum

    ''' <summary>
    ''' Starts the checker; a scheduled check passes "/silent", so that the checker only speaks up
    ''' when there is an update and otherwise just records the check.
    ''' </summary>
    Public Shared Function DisplayUpdater(ByVal Skin As String, Optional ByVal Arguments As String = "") As KillApp
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.CheckUpdates, Arguments)
        ' The checker runs as its own program, so the caller carries on beside it.
        Return KillApp.False
    End Function

End Class
