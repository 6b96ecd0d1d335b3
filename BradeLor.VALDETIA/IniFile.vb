Imports System.IO

Namespace Global.BradeLor

    ''' <summary>
    ''' The suite's settings files: "[Section]" lines followed by "Key=Value" lines. Section and key
    ''' names are not case-sensitive. Once a file is loaded, every SetKeyValue writes it back.
    ''' </summary>
    Public Class IniFile
        Private ReadOnly sections As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Private loadedFile As String

        ''' <summary>
        ''' Reads sFileName; a missing file gives an empty set. Without bMerge the sections read
        ''' before are dropped first.
        ''' </summary>
        Public Sub Load(ByVal sFileName As String, Optional ByVal bMerge As Boolean = False)
            If Not bMerge Then sections.Clear()
            loadedFile = sFileName
            If Not File.Exists(sFileName) Then Exit Sub
            Dim section As Dictionary(Of String, String) = Nothing
            For Each line As String In File.ReadAllLines(sFileName)
                line = line.Trim
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    section = GetSection(line.Substring(1, line.Length - 2).Trim)
                ElseIf section IsNot Nothing AndAlso line.IndexOf("="c) > 0 AndAlso Not line.StartsWith(";") Then
                    section(line.Substring(0, line.IndexOf("="c)).Trim) = line.Substring(line.IndexOf("="c) + 1).Trim
                End If
            Next
        End Sub

        ''' <summary>
        ''' The value, or "" when the section or key is missing.
        ''' </summary>
        Public Function GetKeyValue(ByVal sSection As String, ByVal sKey As String) As String
            Dim section As Dictionary(Of String, String) = Nothing
            Dim value As String = Nothing
            If sections.TryGetValue(sSection, section) AndAlso section.TryGetValue(sKey, value) Then Return value
            Return ""
        End Function

        Public Function SetKeyValue(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String) As Boolean
            GetSection(sSection)(sKey) = sValue
            If loadedFile IsNot Nothing Then Save(loadedFile)
            Return True
        End Function

        Public Sub Save(ByVal sFileName As String)
            Using writer As New StreamWriter(sFileName, False)
                For Each section In sections
                    writer.WriteLine("[" & section.Key & "]")
                    For Each pair In section.Value
                        writer.WriteLine(pair.Key & "=" & pair.Value)
                    Next
                    writer.WriteLine()
                Next
            End Using
        End Sub

        Private Function GetSection(ByVal name As String) As Dictionary(Of String, String)
            If Not sections.ContainsKey(name) Then sections(name) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Return sections(name)
        End Function
    End Class

End Namespace
