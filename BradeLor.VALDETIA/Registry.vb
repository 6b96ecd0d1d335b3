' Reads and writes the Windows registry in two ways: through managed RegistryKey objects, and
' through ANSI advapi32 calls on raw 32-bit handles where a value's stored type matters.
' GetValueType asks the API for a value's type code, and GetSettingString uses it to choose which
' of the two reads to make. The API paths turn a hive object into its predefined handle by
' reference identity, so they work only with the top-level hive objects of
' Microsoft.Win32.Registry. The program's own settings sit under one HKCU key built by
' SevenFixRegistry, and the RegString/RegInteger helpers add a relative path to it.
Imports Microsoft.Win32

Public Class Registry
    ''' <summary>
    ''' The "A" aliases pass strings as ANSI. Key handles are held in Int32, so the predefined hive
    ''' handles appear below as the &amp;H8000000x constants.
    ''' </summary>
    Public Declare Function RegCreateKey Lib "advapi32.dll" Alias "RegCreateKeyA" (ByVal hKey As Int32, ByVal lpSubKey As String, ByRef phkResult As Int32) As Int32
    Public Declare Function RegSetValueEx Lib "advapi32.dll" Alias "RegSetValueExA" (ByVal hKey As Int32, ByVal lpValueName As String, ByVal Reserved As Int32, ByVal dwType As Int32, ByVal lpData As String, ByVal cbData As Int32) As Int32
    Public Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Int32) As Int32
    Public Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Int32, ByVal lpValueName As String, ByVal lpReserved As Int32, ByRef lpType As Int32, ByVal lpData As String, ByRef lpcbData As Int32) As Int32
    Public Declare Function RegOpenKey Lib "advapi32.dll" Alias "RegOpenKeyA" (ByVal hKey As Int32, ByVal lpSubKey As String, ByRef phkResult As Int32) As Int32

    '
    'This method provides you with an easy way to access different key values in the registry.
    'Set DontExpand to read the value through the API without expanding it.
    '
    Public Shared Function GetSettingString(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByVal strValue As String, Optional ByVal DontExpand As Boolean = False) As String
        Dim keyhand As Int32
        Dim hKeyr As Int32
        Dim datatype As Int32
        Dim datasize As Int32
        Dim lResult As Int32
        Dim strBuf As String

        GetSettingString = "unknown"
        Try
            ' Types above 2 (past REG_SZ and REG_EXPAND_SZ) and DontExpand reads go through the
            ' API, because RegistryKey.GetValue expands environment variables in REG_EXPAND_SZ
            ' data. A REG_DWORD (4) is read below, as its number; the API would give its raw bytes.
            datatype = GetValueType(hKey, strPath, strValue)
            If (DontExpand Or datatype > 2) And datatype <> 4 Then
                ' Hives are matched with Is, by reference. A subkey opened from a hive matches
                ' none of them and leaves hKeyr at 0.
                If hKey Is Microsoft.Win32.Registry.ClassesRoot Then
                    hKeyr = &H80000000
                ElseIf hKey Is Microsoft.Win32.Registry.CurrentUser Then
                    hKeyr = &H80000001
                ElseIf hKey Is Microsoft.Win32.Registry.LocalMachine Then
                    hKeyr = &H80000002
                ElseIf hKey Is Microsoft.Win32.Registry.Users Then
                    hKeyr = &H80000003
                ElseIf hKey Is Microsoft.Win32.Registry.CurrentConfig Then
                    hKeyr = &H80000005
                ElseIf hKey Is Microsoft.Win32.Registry.DynData Then
                    hKeyr = &H80000006
                ElseIf hKey Is Microsoft.Win32.Registry.PerformanceData Then
                    hKeyr = &H80000004
                End If
                lResult = RegOpenKey(hKeyr, strPath, keyhand)
                ' strBuf is still Nothing and datasize is 0 here, so this first call only reports
                ' the data size. The second call then fills a buffer of that size.
                lResult = RegQueryValueEx(keyhand, strValue, 0, datatype, strBuf, datasize)
                If lResult = 0 Then
                    ' The buffer is filled with spaces to datasize characters. It comes back at
                    ' that full length without trimming, so a 12-byte value yields a 12-character
                    ' string.
                    strBuf = New String(Chr(32), datasize)
                    lResult = RegQueryValueEx(keyhand, strValue, 0, 0, strBuf, datasize)
                    GetSettingString = strBuf
                End If
                lResult = RegCloseKey(keyhand)
            Else
                Dim key As RegistryKey
                key = hKey.OpenSubKey(strPath)
                If Not key Is Nothing Then
                    Try
                        ' GetValue's "" default covers a missing value. Data that CStr cannot
                        ' convert goes to the Catch and leaves the result "unknown".
                        GetSettingString = CStr(key.GetValue(strValue, ""))
                    Catch ex As Exception
                        Dim Strings() As String
                        Strings = CType(key.GetValue(strValue, ""), String())
                    End Try
                    ' An empty value name is the key's default value. When that is also empty, the
                    ' result is "(value not set)" rather than "".
                    If GetSettingString.Length = 0 And strValue.Length = 0 Then _
                       GetSettingString = "(value not set)"
                    key.Close()
                End If
            End If
        Catch ex As Exception
            GetSettingString = ""
        End Try
    End Function

    Public Shared Function CreateKey(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByVal KeyName As String) As Boolean
        Try
            Dim reg As CrackSoft.RegExplore.Registry.RegKey
            ' The target key is found from the hive's full name plus strPath. Any failure returns
            ' False.
            reg = CrackSoft.RegExplore.Registry.RegKey.Parse(hKey.Name & "\" & strPath, True)
            reg.Key.CreateSubKey(KeyName).Close()
            reg.Key.Close()
            ' CreateKey is set only after both keys are closed. Any earlier exception leaves the
            ' Boolean default, False.
            CreateKey = True
        Catch
        End Try
    End Function

    Public Shared Function ConvertHiveToString(ByVal hive As RegistryKey, _
       Optional ByVal ShortHive As Boolean = False) As String
        If ShortHive = True Then
            ' With ShortHive set, a name not listed here falls out of the Select without a Return,
            ' so the result is Nothing.
            Select Case hive.Name
                Case "HKEY_CLASSES_ROOT" : Return "HKCR"
                Case "HKEY_LOCAL_MACHINE" : Return "HKLM"
                Case "HKEY_CURRENT_CONFIG" : Return "HKCC"
                Case "HKEY_CURRENT_USER" : Return "HKCU"
                Case "HKEY_USERS" : Return "HKU"
                Case "HKEY_DYN_DATA" : Return "HKDD"
            End Select
        Else
            Return hive.Name
        End If
    End Function

    '
    ' as ConvertHiveToString uses the "friendly" hive paths (ex. HKLM, HKEY_LOCAL_MACHINE),
    ' ConvertHive resolves those paths to Microsoft.Win32.RegistryKey objects.
    '
    Public Shared Function ConvertHive(ByVal hive As String) As RegistryKey
        ' Every backslash is removed, so "HKLM\", "\HKLM" and "HKEY_LOCAL_MACHINE\" all match.
        ' "HKCR" has no case of its own and reaches ClassesRoot through the fallback.
        hive = Replace(hive, "\", "") ' remove the backslashes

        Select Case hive
            Case "HKLM", "HKEY_LOCAL_MACHINE" : Return Microsoft.Win32.Registry.LocalMachine
            Case "HKCU", "HKEY_CURRENT_USER" : Return Microsoft.Win32.Registry.CurrentUser
            Case "HKEY_CLASSES_ROOT" : Return Microsoft.Win32.Registry.ClassesRoot
            Case "HKU", "HKEY_USERS" : Return Microsoft.Win32.Registry.Users
            Case "HKCC", "HKEY_CURRENT_CONFIG" : Return Microsoft.Win32.Registry.CurrentConfig
        End Select
        ' Any unrecognised name falls back to ClassesRoot.
        Return Microsoft.Win32.Registry.ClassesRoot
    End Function

    Public Shared Function GetValueType(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByVal strValueName As String) As Int32
        Dim hKeyr As Int32
        Dim keyhand As Int32
        Dim datatype As Int32
        Dim datasize As Int32
        Dim lResult As Int32

        ' Every failure below is skipped rather than raised. The result is whatever datatype holds
        ' when the calls are done, starting from 0.
        On Error Resume Next
        If hKey Is Microsoft.Win32.Registry.ClassesRoot Then
            hKeyr = &H80000000
        ElseIf hKey Is Microsoft.Win32.Registry.CurrentUser Then
            hKeyr = &H80000001
        ElseIf hKey Is Microsoft.Win32.Registry.LocalMachine Then
            hKeyr = &H80000002
        ElseIf hKey Is Microsoft.Win32.Registry.Users Then
            hKeyr = &H80000003
        ElseIf hKey Is Microsoft.Win32.Registry.CurrentConfig Then
            hKeyr = &H80000005
        ElseIf hKey Is Microsoft.Win32.Registry.DynData Then
            hKeyr = &H80000006
        ElseIf hKey Is Microsoft.Win32.Registry.PerformanceData Then
            hKeyr = &H80000004
        End If
        ' A trailing backslash is dropped before the path reaches RegOpenKey. "Software\A\"
        ' becomes "Software\A".
        strPath = Common.RemoveBackSlash(strPath)

        lResult = RegOpenKey(hKeyr, strPath, keyhand)
        ' Only the type and size are asked for, with no data buffer. GetSettingString compares the
        ' type with 2 and 4 to choose its read path; with 0 it takes the managed path.
        lResult = RegQueryValueEx(keyhand, strValueName, 0, datatype, 0&, datasize)
        lResult = RegCloseKey(keyhand)
        Return datatype
    End Function

    '**************************************************************************************
    '* Return the subkey names of the specified path to the caller.
    '**************************************************************************************
    Public Shared Function GetAllKeys(ByVal hKey As RegistryKey, _
       ByVal strPath As String) As String()
        Try
            Dim key As RegistryKey
            ' A missing key leaves the function's default, Nothing, the same result an exception
            ' gives.
            key = hKey.OpenSubKey(strPath)
            If Not key Is Nothing Then
                GetAllKeys = key.GetSubKeyNames
                key.Close()
            End If
        Catch ex As Exception
            GetAllKeys = Nothing
        End Try
    End Function

    '**************************************************************************************
    '* Return the value names for the specified path to the caller.
    '**************************************************************************************
    Public Shared Function GetAllValues(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByRef mNames As String()) As Boolean
        Try
            Dim key As RegistryKey
            ' The key opens read-only. When it is missing the result is False and mNames is left
            ' as the caller passed it.
            key = hKey.OpenSubKey(strPath, False)
            If Not key Is Nothing Then
                GetAllValues = True
                mNames = key.GetValueNames
                key.Close()
            End If
        Catch ex As Exception
            GetAllValues = False
        End Try
    End Function

    'Determines if Path Exists in Registry. To Determine if a Value exists. Use GetValueType
    Public Shared Function IsKey(ByVal hKey As RegistryKey, ByVal strPath As String) As Boolean
        Dim key As RegistryKey
        ' There is no handler here, so an exception from OpenSubKey reaches the caller. Only a
        ' missing key gives False.
        key = hKey.OpenSubKey(strPath, False)
        If Not key Is Nothing Then
            IsKey = True
            key.Close()
        End If
    End Function

    Public Shared Function SevenFixRegistry(ByVal FullPath As Boolean) As String
        ' The trailing backslash lets callers append RestofPath directly. With FullPath set, the
        ' prefix from Declares.HKCU makes the full key name that My.Computer.Registry's GetValue
        ' and SetValue need.
        Dim RestOfReg As String = "Software\XPRepairPro5\"
        If FullPath = True Then Return Declares.HKCU & RestOfReg _
        Else Return RestOfReg
    End Function

    Public Shared Function RegRead_Integer(ByVal setting As String, _
       Optional ByVal DefaultVal As Integer = 0) As Object
        ' Registry.GetValue returns Nothing when the key itself is missing and DefaultVal only
        ' when the value is missing. The Object result can therefore be Nothing here.
        Return My.Computer.Registry.GetValue(SevenFixRegistry(True), setting, DefaultVal)
    End Function

    Public Shared Function DeleteKey(ByVal hKey As RegistryKey, ByVal strPath As String) As Boolean
        ' DeleteSubKeyTree removes the key with all its subkeys. Any error jumps to L1, and the
        ' function ends returning the Boolean default, False.
        On Error GoTo L1
        hKey.DeleteSubKeyTree(strPath)
        Return True
L1:
    End Function

    Public Shared Function HasSubKeys(ByVal hKey As RegistryKey, ByVal strPath As String) As Boolean
        Dim key As RegistryKey
        On Error Resume Next
        key = hKey.OpenSubKey(strPath)
        If Not key Is Nothing Then
            ' Returns False when the key is missing or cannot be opened.
            HasSubKeys = key.SubKeyCount <> 0
            key.Close()
        End If
    End Function

    '**************************************************************************************
    '* Writes a binary value with no data under the specified key.
    '**************************************************************************************
    Public Shared Sub SaveSettingEmptyByte(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByVal strValueName As String)
        ' hKeyr is computed from the hive here, but the write itself goes through the managed
        ' CreateSubKey call below.
        Dim hKeyr As Int32
        Dim keyhand As Int32
        Dim lResult As Int32
        If hKey Is Microsoft.Win32.Registry.ClassesRoot Then
            hKeyr = &H80000000
        ElseIf hKey Is Microsoft.Win32.Registry.CurrentUser Then
            hKeyr = &H80000001
        ElseIf hKey Is Microsoft.Win32.Registry.LocalMachine Then
            hKeyr = &H80000002
        ElseIf hKey Is Microsoft.Win32.Registry.Users Then
            hKeyr = &H80000003
        ElseIf hKey Is Microsoft.Win32.Registry.CurrentConfig Then
            hKeyr = &H80000005
        ElseIf hKey Is Microsoft.Win32.Registry.DynData Then
            hKeyr = &H80000006
        ElseIf hKey Is Microsoft.Win32.Registry.PerformanceData Then
            hKeyr = &H80000004
        End If
        ' CreateSubKey opens the key if it exists and creates it otherwise; the value is REG_BINARY
        ' with a length of 0.
        hKey.CreateSubKey(strPath).SetValue(strValueName, New Byte() {}, RegistryValueKind.Binary)
    End Sub

    Public Shared Function RegStringRead(ByVal RestofPath As String, ByVal ValueName As String, _
       ByVal DefaultVal As String) As String
        ' A missing key or value gives DefaultVal.
        Dim value As Object = My.Computer.Registry.GetValue(SevenFixRegistry(True) + RestofPath, ValueName, DefaultVal)
        ' This check covers a missing key, because GetValue returns Nothing there and gives
        ' DefaultVal only for a missing value.
        If value Is Nothing Then Return DefaultVal
        Return CStr(value)
    End Function

    Public Shared Function RegIntegerRead(ByVal RestofPath As String, ByVal ValueName As String, _
       ByVal DefaultVal As Integer) As Integer
        ' A missing key or value, or data that is not a number, gives DefaultVal.
        Try
            Dim value As Object = My.Computer.Registry.GetValue(SevenFixRegistry(True) + RestofPath, ValueName, DefaultVal)
            If value Is Nothing Then Return DefaultVal
            ' CInt converts numeric data and numeric strings. Text such as "abc" throws and ends
            ' in the Catch with DefaultVal.
            Return CInt(value)
        Catch ex As Exception
            Return DefaultVal
        End Try
    End Function

    ''' <summary>
    ''' Deletes one value; True when it was there and is gone.
    ''' </summary>
    Public Shared Function DeleteValue(ByVal hKey As RegistryKey, ByVal strPath As String, _
       ByVal strValueName As String) As Boolean
        Return CrackSoft.RegExplore.Registry.RegUtility.DeleteValue(hKey.Name & "\" & strPath, strValueName)
    End Function

    ''' <summary>
    ''' Starts a program of the suite by its launch code (Declares.Executable); Parameter is its
    ''' command line.
    ''' </summary>
    Public Shared Sub Execute(ByVal Which As Executable, ByVal Parameter As String)
        Functions.Execute(Which, Parameter)
    End Sub

    Public Shared Sub RegStringWrite(ByVal RestofPath As String, ByVal ValueName As String, _
       ByVal Data As Object)
        ' SetValue creates the key path when it does not exist. There is no handler here, so write
        ' failures reach the caller.
        My.Computer.Registry.SetValue(SevenFixRegistry(True) + RestofPath, ValueName, Data, _
           RegistryValueKind.String)
    End Sub

    Public Shared Sub RegIntegerWrite(ByVal RestofPath As String, ByVal ValueName As String, _
       ByVal Data As Object)
        ' The DWord kind needs Data to be convertible to a 32-bit integer. Otherwise SetValue
        ' throws to the caller.
        My.Computer.Registry.SetValue(SevenFixRegistry(True) + RestofPath, ValueName, Data, _
           RegistryValueKind.DWord)
    End Sub

End Class
