' Stand-in for Windows Script Host's "WScript.Shell" object (what CreateObject("WScript.Shell")
' hands out), written from the suite's callers: it reads and writes shortcut files. Shortcuts are kept
' in this stand-in's own plain format, one "Property=Value" line each, not Windows' binary .lnk format;
' a file that isn't in that format reads as a shortcut with no target.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace WScript

    <ProgId("WScript.Shell")> _
    Public Class WshShell
        Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Public Class WshShortcut
        Private ReadOnly FullName As String
        Public Property TargetPath As String = ""
        Public Property Arguments As String = ""
        Public Property IconLocation As String = ""

        Friend Sub New(ByVal PathLink As String)
            FullName = PathLink
            If Not File.Exists(PathLink) Then Exit Sub
            Try
                For Each line As String In File.ReadAllLines(PathLink)
                    Dim i As Integer = line.IndexOf("="c)
                    If i < 1 Then Continue For
                    Dim value As String = line.Substring(i + 1)
                    Select Case line.Substring(0, i)
                        Case "TargetPath" : TargetPath = value
                        Case "Arguments" : Arguments = value
                        Case "IconLocation" : IconLocation = value
                    End Select
                Next
            Catch ex As IOException
            End Try
        End Sub

        Public Sub Save()
            File.WriteAllLines(FullName, New String() {"TargetPath=" & TargetPath, "Arguments=" & Arguments, "IconLocation=" & IconLocation})
        End Sub
    End Class

End Namespace
