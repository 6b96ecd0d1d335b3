Public Module mod_recoverycenter

    ''' <summary>
    ''' Writes the shortcut LinkPath pointing at TargetPath through the shell's shortcut object.
    ''' </summary>
    Public Sub BuildShortcut(ByVal LinkPath As String, ByVal TargetPath As String, ByVal IconLocation As String, ByVal Arguments As String)
        Dim objShortcut As Object = CreateObject("WScript.Shell").CreateShortcut(LinkPath)
        objShortcut.TargetPath = TargetPath
        objShortcut.IconLocation = IconLocation
        objShortcut.Arguments = Arguments
        objShortcut.Save()
    End Sub

    ''' <summary>
    ''' The path as one word of an unquoted command line: Windows' short (8.3) names hold no
    ''' spaces; where there are none (Mono), a path with a space is quoted.
    ''' </summary>
    Public Function GetShortPath(ByVal LongPath As String) As String
        If InStr(LongPath, " ") = 0 Then Return LongPath
        Return Chr(34) & LongPath & Chr(34)
    End Function

End Module
