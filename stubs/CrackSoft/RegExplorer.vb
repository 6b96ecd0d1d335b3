' Stand-in for CrackSoft.RegExplore (registry explorer library): lists the subkeys and values of a
' key over Microsoft.Win32.Registry. Written from its callers in this suite.
Imports Microsoft.Win32

Namespace CrackSoft.RegExplore.Registry

    Public Class RegExplorer

        ''' <summary>
        ''' The subkeys of key, each opened for reading; subkeys that cannot be opened are left out.
        ''' Nothing for a key that is Nothing.
        ''' </summary>
        Public Shared Function GetSubKeys(ByVal key As RegistryKey) As List(Of RegKey)
            If key Is Nothing Then Return Nothing
            key = Reopen(key)
            Dim result As New List(Of RegKey)
            For Each name As String In key.GetSubKeyNames
                Try
                    Dim opened As RegistryKey = key.OpenSubKey(name)
                    If opened IsNot Nothing Then result.Add(New RegKey(opened))
                Catch
                End Try
            Next
            Return result
        End Function

        ''' <summary>
        ''' The values of key, the default value first when it is set. Nothing for a key that is Nothing.
        ''' </summary>
        Public Shared Function GetValues(ByVal key As RegistryKey) As List(Of RegValue)
            If key Is Nothing Then Return Nothing
            key = Reopen(key)
            Dim result As New List(Of RegValue)
            For Each name As String In key.GetValueNames
                Dim value As RegValue
                Try
                    Dim kind As RegistryValueKind = key.GetValueKind(name)
                    Dim data As Object = key.GetValue(name, Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames)
                    ' Mono reads an empty expandable string back as Nothing; it is an empty string.
                    If data Is Nothing AndAlso kind = RegistryValueKind.ExpandString Then data = ""
                    value = New RegValue(name, kind, data)
                Catch ex As NullReferenceException
                    ' A value that Mono cannot read at all is listed with no kind and no data.
                    value = New RegValue(name, RegistryValueKind.Unknown, Nothing)
                End Try
                If name = "" Then result.Insert(0, value) Else result.Add(value)
            Next
            Return result
        End Function

        ''' <summary>
        ''' The key opened again by its name (the handle given when the key is gone). Under Mono,
        ''' closing any handle of a key makes the process's other handles of that key unusable, so
        ''' a handle a caller keeps (a tree node's) is not read directly.
        ''' </summary>
        Private Shared Function Reopen(ByVal key As RegistryKey) As RegistryKey
            Dim again As RegKey = RegKey.Parse(key.Name)
            Return If(again Is Nothing, key, again.Key)
        End Function

        ''' <summary>
        ''' The values of the subkey subKey of hive; an empty list when that key does not exist.
        ''' </summary>
        Public Shared Function GetSubKeyValues(ByVal hive As RegistryKey, ByVal subKey As String) As List(Of RegValue)
            Dim key As RegistryKey = hive.OpenSubKey(subKey)
            If key Is Nothing Then Return New List(Of RegValue)
            Return GetValues(key)
        End Function

    End Class

End Namespace
