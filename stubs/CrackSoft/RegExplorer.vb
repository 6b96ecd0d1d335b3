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
            Dim result As New List(Of RegValue)
            For Each name As String In key.GetValueNames
                Dim value As New RegValue(name, key.GetValueKind(name), key.GetValue(name, Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames))
                If name = "" Then result.Insert(0, value) Else result.Add(value)
            Next
            Return result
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
