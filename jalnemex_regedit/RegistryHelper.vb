Imports Microsoft.Win32
Imports CrackSoft.RegExplore.Registry
Imports CrackSoft.RegExplore.Export

''' <summary>
''' The registry editor's helpers: key paths, prompts, names for new keys and values, writing and
''' renaming values, the .reg export and the favourites.
''' </summary>
Friend NotInheritable Class RegistryHelper

    ''' <summary>
    ''' The registry type codes MakeRegString writes.
    ''' </summary>
    Public Enum RegValueType As Integer
        REG_SZ = 1
        REG_EXPAND_SZ = 2
        REG_MULTI_SZ = 7
    End Enum

    ''' <summary>
    ''' Splits "HKEY_CURRENT_USER\Software\X" (or "HKCU\...") into its hive and the path under it
    ''' ("" for a hive itself). An unknown hive gives Nothing.
    ''' </summary>
    Public Shared Sub GetRegistryStringKeys(ByVal Path As String, ByRef RootKey As RegistryKey, ByRef SubKeyPath As String)
        Dim Parts() As String = Path.Trim("\"c).Split(New Char() {"\"c}, 2)
        RootKey = RegUtility.ParseRootKey(Parts(0))
        SubKeyPath = If(Parts.Length > 1, Parts(1), "")
    End Sub

    ''' <summary>
    ''' Expands the tree along the path and selects the deepest node found.
    ''' </summary>
    Public Shared Sub NavigateToKey(ByVal Path As String, ByVal Tree As TreeView)
        Dim RootKey As RegistryKey = Nothing
        Dim SubKeyPath As String = ""
        GetRegistryStringKeys(Path, RootKey, SubKeyPath)
        If RootKey Is Nothing Then Exit Sub
        Dim Name As String = RootKey.Name
        Dim Found() As TreeNode = Tree.Nodes.Find(Name, False)
        Dim Node As TreeNode = Nothing
        For Each Part As String In SubKeyPath.Split(New Char() {"\"c}, StringSplitOptions.RemoveEmptyEntries)
            If Found.Length = 0 Then Exit For
            Node = Found(0)
            Node.Expand()
            Name &= "\" & Part
            Found = Node.Nodes.Find(Name, False)
        Next
        If Found.Length > 0 Then Node = Found(0)
        If Node Is Nothing Then Exit Sub
        Tree.SelectedNode = Node
        Node.EnsureVisible()
    End Sub

    Public Shared Function Confirm(ByVal Message As String, ByVal Warning As Boolean) As Boolean
        Return MessageBox.Show(Message, UiStrings.s_MsgBoxCaption, MessageBoxButtons.YesNo, _
            If(Warning, MessageBoxIcon.Warning, MessageBoxIcon.Question)) = DialogResult.Yes
    End Function

    Public Shared Function MissingKeyMessage(ByVal SubKeyPath As String) As String
        Return "The key " & SubKeyPath & " no longer exists." & vbCr & "Do you want to remove it from the tree?"
    End Function

    ''' <summary>
    ''' A name for a new subkey of KeyPath: Name, or with Numbered "Name #1", counting up while a
    ''' subkey of that name exists (key names are compared without case).
    ''' </summary>
    Public Shared Function CreateKeyName(ByVal RootKey As RegistryKey, ByVal KeyPath As String, ByVal Name As String, ByVal Numbered As Boolean) As String
        Using Key As RegistryKey = RootKey.OpenSubKey(KeyPath)
            Return FreeName(Key.GetSubKeyNames, Name, Numbered, True)
        End Using
    End Function

    ''' <summary>
    ''' A name for a value of KeyPath, as CreateKeyName does (value names keep their case).
    ''' </summary>
    Public Shared Function CreateValueName(ByVal RootKey As RegistryKey, ByVal KeyPath As String, ByVal Name As String, ByVal Numbered As Boolean) As String
        Using Key As RegistryKey = RootKey.OpenSubKey(KeyPath)
            Return FreeName(Key.GetValueNames, Name, Numbered, False)
        End Using
    End Function

    Private Shared Function FreeName(ByVal Taken() As String, ByVal Name As String, ByVal Numbered As Boolean, ByVal IgnoreCase As Boolean) As String
        Dim Number As Integer = 1
        Dim NewName As String = If(Numbered, Name & " #1", Name)
        Do While Array.Exists(Taken, Function(t) String.Compare(t, NewName, IgnoreCase) = 0)
            Number += 1
            NewName = Name & " #" & Number
        Loop
        Return NewName
    End Function

    ''' <summary>
    ''' Writes a string value; a multi-string's lines end at a line feed, with or without
    ''' UiStrings.MultiStringSeparator's carriage return before it (Mono's text box ends a typed line
    ''' with a line feed alone).
    ''' </summary>
    Public Shared Sub MakeRegString(ByVal RootKey As RegistryKey, ByVal KeyPath As String, ByVal ValueName As String, ByVal Data As String, ByVal Type As RegValueType)
        Using Key As RegistryKey = RootKey.CreateSubKey(KeyPath.Trim("\"c))
            If Type = RegValueType.REG_MULTI_SZ Then
                Key.SetValue(ValueName, If(Data = "", New String() {}, Split(Replace(Data, UiStrings.MultiStringSeparator, vbLf), vbLf)), RegistryValueKind.MultiString)
            Else
                Key.SetValue(ValueName, Data, CType(Type, RegistryValueKind))
            End If
        End Using
    End Sub

    Public Shared Sub SaveSettingEmptyInteger(ByVal RootKey As RegistryKey, ByVal KeyPath As String, ByVal ValueName As String, ByVal Data As Integer)
        Using Key As RegistryKey = RootKey.CreateSubKey(KeyPath.Trim("\"c))
            Key.SetValue(ValueName, Data, RegistryValueKind.DWord)
        End Using
    End Sub

    ''' <summary>
    ''' Gives a value a new name: the data and kind are written under NewName, then OldName goes.
    ''' </summary>
    Public Shared Sub RenameValue(ByVal RootKey As RegistryKey, ByVal KeyPath As String, ByVal OldName As String, ByVal NewName As String)
        Using Key As RegistryKey = RootKey.OpenSubKey(KeyPath, True)
            Key.SetValue(NewName, StoredData(Key, OldName), Key.GetValueKind(OldName))
            Key.DeleteValue(OldName)
        End Using
    End Sub

    ''' <summary>
    ''' Moves the subkey OldName of ParentKey, with its values and subkeys, to NewName. Names that
    ''' differ only in case are the same key, so nothing is moved then. The keys opened for the copy
    ''' are closed, which writes the copy to the store before the old key goes.
    ''' </summary>
    Public Shared Sub RenameKey(ByVal ParentKey As RegistryKey, ByVal OldName As String, ByVal NewName As String)
        If String.Compare(OldName, NewName, True) = 0 Then Exit Sub
        Using Source As RegistryKey = ParentKey.OpenSubKey(OldName), Target As RegistryKey = ParentKey.CreateSubKey(NewName)
            CopyKey(Source, Target)
        End Using
        ParentKey.DeleteSubKeyTree(OldName)
    End Sub

    ''' <summary>
    ''' A value's data as stored, to be written under another name or key. Mono reads an empty
    ''' expandable string back as Nothing; it is an empty string.
    ''' </summary>
    Private Shared Function StoredData(ByVal Key As RegistryKey, ByVal Name As String) As Object
        Return If(Key.GetValue(Name, Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames), "")
    End Function

    Private Shared Sub CopyKey(ByVal Source As RegistryKey, ByVal Target As RegistryKey)
        For Each Name As String In Source.GetValueNames
            Target.SetValue(Name, StoredData(Source, Name), Source.GetValueKind(Name))
        Next
        For Each Name As String In Source.GetSubKeyNames
            Using SubSource As RegistryKey = Source.OpenSubKey(Name), SubTarget As RegistryKey = Target.CreateSubKey(Name)
                CopyKey(SubSource, SubTarget)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Writes the key at SubKeyPath of RootKey, with its subkeys, to FileName as a registry script.
    ''' </summary>
    Public Shared Sub ExportKey(ByVal RootKey As RegistryKey, ByVal SubKeyPath As String, ByVal FileName As String)
        ExportValue(RootKey.Name & "\" & SubKeyPath, FileName)
    End Sub

    ''' <summary>
    ''' Writes the key at the full path KeyPath to FileName as a "Windows Registry Editor Version
    ''' 5.00" script (UTF-16, as regedit writes it).
    ''' </summary>
    Public Shared Sub ExportValue(ByVal KeyPath As String, ByVal FileName As String)
        Using Writer As New IO.StreamWriter(FileName, False, Text.Encoding.Unicode)
            RegExporter.Export(RegKey.Parse(KeyPath), ExportProvider.Create(RegExportFormat.Reg, Writer))
        End Using
    End Sub

    ''' <summary>
    ''' Favourites are the value names of HKCU\SevenFixRegistry\Favorites.
    ''' </summary>
    Public Shared Sub SaveFavorite(ByVal Path As String)
        Using Key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(BradeLor.VALDETIA.Registry.SevenFixRegistry(False) & UiStrings.s_Favorites)
            Key.SetValue(Path, "")
        End Using
    End Sub

    Public Shared Function QuoteFileName(ByVal FileName As String) As String
        Return """" & FileName & """"
    End Function

End Class
