' Stand-in for CrackSoft.RegExplore (registry explorer library): written from its callers in this
' suite, over Microsoft.Win32.Registry. Only the members the suite calls are here.
Imports Microsoft.Win32

Namespace CrackSoft.RegExplore.Registry

    ''' <summary>
    ''' A registry key named by its full path ("HKEY_CURRENT_USER\Software\X" or "HKCU\Software\X").
    ''' </summary>
    Public Class RegKey
        Public ReadOnly Property Key As RegistryKey

        Friend Sub New(ByVal key As RegistryKey)
            Me.Key = key
        End Sub

        ''' <summary>
        ''' The key's own name, the last part of its path ("X" for "HKEY_CURRENT_USER\Software\X").
        ''' </summary>
        Public ReadOnly Property Name As String
            Get
                Return Key.Name.Substring(Key.Name.LastIndexOf("\"c) + 1)
            End Get
        End Property

        ''' <summary>
        ''' Opens the key; a key that does not exist, or an unknown root, gives Nothing.
        ''' </summary>
        Public Shared Function Parse(ByVal path As String, Optional ByVal writable As Boolean = False) As RegKey
            Dim parts As String() = path.Trim("\"c).Split(New Char() {"\"c}, 2)
            Dim hive As RegistryKey = RegUtility.ParseRootKey(parts(0))
            If hive Is Nothing Then Return Nothing
            If parts.Length = 1 OrElse parts(1) = "" Then Return New RegKey(hive)
            Dim opened As RegistryKey = hive.OpenSubKey(parts(1), writable)
            If opened Is Nothing Then Return Nothing
            Return New RegKey(opened)
        End Function
    End Class

    Public Class RegUtility
        ''' <summary>
        ''' The hive a long or short root name stands for; Nothing for any other name (an empty one too).
        ''' </summary>
        Public Shared Function ParseRootKey(ByVal name As String) As RegistryKey
            Select Case name.ToUpperInvariant
                Case "HKEY_CLASSES_ROOT", "HKCR" : Return Microsoft.Win32.Registry.ClassesRoot
                Case "HKEY_CURRENT_USER", "HKCU" : Return Microsoft.Win32.Registry.CurrentUser
                Case "HKEY_LOCAL_MACHINE", "HKLM" : Return Microsoft.Win32.Registry.LocalMachine
                Case "HKEY_USERS", "HKU" : Return Microsoft.Win32.Registry.Users
                Case "HKEY_CURRENT_CONFIG", "HKCC" : Return Microsoft.Win32.Registry.CurrentConfig
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' Deletes the value named name from the key at keyPath. False when the key or the value is
        ''' missing or cannot be written.
        ''' </summary>
        Public Shared Function DeleteValue(ByVal keyPath As String, ByVal name As String) As Boolean
            Try
                Dim reg As RegKey = RegKey.Parse(keyPath, True)
                If reg Is Nothing Then Return False
                reg.Key.DeleteValue(name, True)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Deletes the key at keyPath with all its subkeys. A hive itself is never deleted (False).
        ''' </summary>
        Public Shared Function DeleteKey(ByVal keyPath As String) As Boolean
            Try
                Dim path As String = keyPath.Trim("\"c)
                Dim cut As Integer = path.LastIndexOf("\"c)
                If cut < 0 Then Return False
                Dim parent As RegKey = RegKey.Parse(path.Substring(0, cut), True)
                If parent Is Nothing Then Return False
                parent.Key.DeleteSubKeyTree(path.Substring(cut + 1))
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>
        ''' The name a value is shown under: "(Default)" for the default (empty) name, "" for none.
        ''' </summary>
        Public Shared Function GetRegValueName(ByVal name As String) As String
            If name Is Nothing Then Return String.Empty
            If name.Length = 0 Then Return "(Default)"
            Return name
        End Function
    End Class

End Namespace
