Imports Microsoft.Win32
Imports jalnemex_recoverycenter

''' <summary>
''' Backups in RegistryRepair's format (RegistryRepair\Backup\&lt;unix
''' time&gt;, one multi-string a entry), a machine-wide registry store of this test process's own,
''' and the Recovery Center's window over them.
''' </summary>
Public Module Fixture
    Public ReadOnly Suite As String = BradeLor.VALDETIA.Registry.SevenFixRegistry(False).TrimEnd("\"c)
    Public ReadOnly Backups As String = Suite & "\RegistryRepair\Backup"

    Private _dir As String

    ''' <summary>
    ''' A folder of this test process. Its first use sends HKLM to a store in it (Mono reads
    ''' MONO_REGISTRY_PATH at the first machine-wide access; regedit, a child, inherits it).
    ''' </summary>
    Public Function Dir() As String
        If _dir Is Nothing Then
            _dir = IO.Path.Combine(IO.Path.GetTempPath(), "recovery" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(_dir)
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(_dir, "registry"))
        End If
        Return _dir
    End Function

    ''' <summary>Removes every backup and setting of the suite.</summary>
    Public Sub Clean()
        Dir()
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

    ''' <summary>Clicks the button Caption of the next modal message; gives that message's title.</summary>
    Public Function AnswerNextTitle(ByVal Caption As String) As Func(Of String)
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       Dim b As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text = Caption)
                                       If f.Modal AndAlso b IsNot Nothing Then
                                           timer.Stop()
                                           title = f.Text
                                           b.PerformClick()
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return Function() title
    End Function

    ''' <summary>What failed inside the last WhenShown check (thrown again by Checked).</summary>
    Private Failure As Exception

    Public Sub Checked()
        Dim ex As Exception = Failure
        Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("In the dialog: " & ex.Message, ex)
    End Sub

    ''' <summary>Runs Check on the next modal form of type T once it shows, then closes it.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal Check As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Modal AndAlso f.Visible Then
                                           timer.Stop()
                                           Try
                                               Check(DirectCast(f, T))
                                           Catch ex As Exception
                                               Failure = ex
                                           Finally
                                               If f.Visible Then f.Close()
                                           End Try
                                           Exit Sub
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub
End Module
