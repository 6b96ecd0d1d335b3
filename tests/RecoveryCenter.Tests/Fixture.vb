Imports Microsoft.Win32
Imports jalnemex_recoverycenter

''' <summary>
''' Backups in RegistryRepair's format (RegistryRepair\Backup\&lt;unix
''' time&gt;, one multi-string a entry), in a machine-wide registry store of this test process's own
''' (OwnStore), and the Recovery Center's window over them.
''' </summary>
Public Module Fixture
    Public ReadOnly Backups As String = Suite & "\RegistryRepair\Backup"

    ''' <summary>Removes every backup and setting of the suite.</summary>
    Public Sub Clean()
        OwnStore()
        Registry.CurrentUser.DeleteSubKeyTree(Suite, False)
    End Sub

    ''' <summary>Writes a backup as RegistryRepair does: each entry is {key, value, data, category}.</summary>
    Public Sub WriteBackup(ByVal Time As String, ByVal ParamArray Entries As String()())
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(Backups & "\" & Time)
            For i As Integer = 0 To Entries.Length - 1
                Dim e As String() = Entries(i)
                key.SetValue(CStr(i), New String() {"Key:" & vbTab & e(0), "Value:" & vbTab & e(1), "Data:" & vbTab & e(2), "Category:" & vbTab & e(3)}, RegistryValueKind.MultiString)
            Next
        End Using
    End Sub

    ''' <summary>The Recovery Center's window, shown, with the backup at Row selected (-1: none).</summary>
    Public Function Open(Optional ByVal Row As Integer = -1) As backup
        Dim form As New backup
        form.Show()
        If Row >= 0 Then form.RichListView1.Items(Row).Selected = True
        Return form
    End Function

End Module
