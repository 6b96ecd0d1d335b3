' Stand-in for Windows' regedit.exe, as the suite starts it: "<windir>\regedit.exe /S <file.reg>"
' imports a registry script (REGEDIT4 or "Windows Registry Editor Version 5.00") into the registry
' without asking, here Mono's registry through Microsoft.Win32. Understands "[key]", "[-key]"
' (delete the key and its subkeys), "name"= and @= values as strings, dword:, hex:, hex(n): (1, 2,
' 7, b, 4 ...), "=-" (delete the value) and lines continued with "\". Switches (/S, /X:...) are
' ignored; every other argument is a file to import. Exit code 0, or 1 when a file or a line failed.
Imports System.IO
Imports System.Text
Imports Microsoft.Win32

Module Program

    Private _failed As Boolean

    Function Main(ByVal args As String()) As Integer
        ' A switch is "/" and one letter ("/S", "/R:x"); a path such as "/tmp/a.reg" is a file.
        Dim files As String() = Array.FindAll(args, Function(a) Not Text.RegularExpressions.Regex.IsMatch(a, "^/[A-Za-z](:.*)?$"))
        If files.Length = 0 Then
            Console.Error.WriteLine("usage: regedit [/S] file.reg ...")
            Return 1
        End If
        For Each file As String In files
            Try
                Import(file)
            Catch ex As Exception
                Report(file & ": " & ex.Message)
            End Try
        Next
        Return If(_failed, 1, 0)
    End Function

    Private Sub Report(ByVal message As String)
        Console.Error.WriteLine("regedit: " & message)
        _failed = True
    End Sub

    Private Sub Import(ByVal path As String)
        Dim text As String
        ' A byte order mark tells UTF-16 (what regedit writes for version 5) or UTF-8; else ANSI.
        Using reader As New StreamReader(path, Encoding.Default, True)
            text = reader.ReadToEnd
        End Using
        Dim lines As String() = text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
        Dim n As Integer = 0
        Do While n < lines.Length AndAlso lines(n).Trim = ""
            n += 1
        Loop
        Dim unicode As Boolean
        Select Case If(n < lines.Length, lines(n).Trim, "")
            Case "Windows Registry Editor Version 5.00" : unicode = True
            Case "REGEDIT4" : unicode = False
            Case Else : Throw New InvalidDataException("not a registry script")
        End Select

        Dim key As RegistryKey = Nothing
        Dim line As String = ""
        For n = n + 1 To lines.Length - 1
            line &= lines(n).Trim
            If line.EndsWith("\") AndAlso Not line.StartsWith("[") Then
                line = line.Substring(0, line.Length - 1)
                Continue For
            End If
            Try
                If line.StartsWith("[") Then
                    key = Nothing
                    key = OpenKey(line)
                ElseIf line <> "" AndAlso Not line.StartsWith(";") Then
                    ImportValue(key, line, unicode)
                End If
            Catch ex As Exception
                Report(path & ": " & line & ": " & ex.Message)
            End Try
            line = ""
        Next
    End Sub

    ''' <summary>
    ''' "[path]" creates the key and returns it; "[-path]" deletes it with its subkeys (Nothing).
    ''' </summary>
    Private Function OpenKey(ByVal line As String) As RegistryKey
        Dim path As String = line.Substring(1, line.LastIndexOf("]"c) - 1).Trim("\"c)
        Dim delete As Boolean = path.StartsWith("-")
        If delete Then path = path.Substring(1)
        Dim parts As String() = path.Split(New Char() {"\"c}, 2)
        Dim hive As RegistryKey = Nothing
        Select Case parts(0).ToUpperInvariant
            Case "HKEY_CLASSES_ROOT" : hive = Registry.ClassesRoot
            Case "HKEY_CURRENT_USER" : hive = Registry.CurrentUser
            Case "HKEY_LOCAL_MACHINE" : hive = Registry.LocalMachine
            Case "HKEY_USERS" : hive = Registry.Users
            Case "HKEY_CURRENT_CONFIG" : hive = Registry.CurrentConfig
            Case Else : Throw New ArgumentException("unknown root key " & parts(0))
        End Select
        If parts.Length = 1 OrElse parts(1) = "" Then
            If delete Then Throw New ArgumentException("a root key cannot be deleted")
            Return hive
        End If
        If delete Then
            hive.DeleteSubKeyTree(parts(1), False)
            Return Nothing
        End If
        Return hive.CreateSubKey(parts(1))
    End Function

    ''' <summary>
    ''' One value line: @ or "name", "=", then "-", "string", dword:xxxxxxxx, hex:... or hex(n):...
    ''' </summary>
    Private Sub ImportValue(ByVal key As RegistryKey, ByVal line As String, ByVal unicode As Boolean)
        Dim pos As Integer
        Dim name As String
        If line.StartsWith("@") Then
            name = ""
            pos = 1
        ElseIf line.StartsWith("""") Then
            name = ReadQuoted(line, pos)
        Else
            Throw New InvalidDataException("not a value line")
        End If
        Dim data As String = line.Substring(pos).TrimStart
        If Not data.StartsWith("=") Then Throw New InvalidDataException("'=' missing")
        data = data.Substring(1).Trim
        ' Values under a deleted or failed key are skipped, as regedit does.
        If key Is Nothing Then Return

        If data = "-" Then
            key.DeleteValue(name, False)
        ElseIf data.StartsWith("""") Then
            Dim after As Integer
            key.SetValue(name, ReadQuoted(data, after), RegistryValueKind.String)
        ElseIf data.StartsWith("dword:", StringComparison.OrdinalIgnoreCase) Then
            Dim n As UInteger = Convert.ToUInt32(data.Substring(6).Trim, 16)
            key.SetValue(name, BitConverter.ToInt32(BitConverter.GetBytes(n), 0), RegistryValueKind.DWord)
        ElseIf data.StartsWith("hex", StringComparison.OrdinalIgnoreCase) Then
            Dim colon As Integer = data.IndexOf(":"c)
            Dim kind As Integer = RegistryValueKind.Binary ' hex: with no type
            If data.Substring(3, colon - 3).Trim <> "" Then kind = Convert.ToInt32(data.Substring(3, colon - 3).Trim("("c, ")"c, " "c), 16)
            Dim bytes As New List(Of Byte)
            For Each part As String In data.Substring(colon + 1).Split(","c)
                If part.Trim <> "" Then bytes.Add(Convert.ToByte(part.Trim, 16))
            Next
            Dim raw As Byte() = bytes.ToArray
            Dim textEncoding As Encoding = If(unicode, Encoding.Unicode, Encoding.Default)
            Select Case kind
                Case RegistryValueKind.String : key.SetValue(name, textEncoding.GetString(raw).TrimEnd(ChrW(0)), RegistryValueKind.String)
                Case RegistryValueKind.ExpandString : key.SetValue(name, textEncoding.GetString(raw).TrimEnd(ChrW(0)), RegistryValueKind.ExpandString)
                Case RegistryValueKind.DWord : key.SetValue(name, BitConverter.ToInt32(raw, 0), RegistryValueKind.DWord)
                Case RegistryValueKind.MultiString
                    Dim all As String = textEncoding.GetString(raw).TrimEnd(ChrW(0))
                    key.SetValue(name, If(all = "", New String() {}, all.Split(ChrW(0))), RegistryValueKind.MultiString)
                Case RegistryValueKind.QWord : key.SetValue(name, BitConverter.ToInt64(raw, 0), RegistryValueKind.QWord)
                Case Else : key.SetValue(name, raw, RegistryValueKind.Binary)
            End Select
        Else
            Throw New InvalidDataException("unknown data")
        End If
    End Sub

    ''' <summary>
    ''' The string in quotes at the start of s, with \\ and \" undone; last is set past the closing quote.
    ''' </summary>
    Private Function ReadQuoted(ByVal s As String, ByRef last As Integer) As String
        Dim sb As New StringBuilder
        Dim i As Integer = 1
        Do While i < s.Length
            Dim c As Char = s(i)
            If c = "\"c AndAlso i + 1 < s.Length AndAlso (s(i + 1) = "\"c OrElse s(i + 1) = """"c) Then
                sb.Append(s(i + 1))
                i += 2
            ElseIf c = """"c Then
                last = i + 1
                Return sb.ToString
            Else
                sb.Append(c)
                i += 1
            End If
        Loop
        Throw New InvalidDataException("closing quote missing")
    End Function

End Module
