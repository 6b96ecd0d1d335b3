Imports Microsoft.Win32
Imports jalnemex_regedit

''' <summary>
''' Opening the editor on keys a test made, and using its tree, its value list and its file dialogs.
''' </summary>
Public Module Editor

    Public Const TestRoot As String = "Software\RegEdTest"

    ''' <summary>A fresh HKCU\Software\RegEdTest\Name with a string value; its full name.</summary>
    Public Function MakeKey(ByVal Name As String) As String
        Registry.CurrentUser.DeleteSubKeyTree(TestRoot & "\" & Name, False)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(TestRoot & "\" & Name)
            key.SetValue("Planted", "needle " & Name)
            Return key.Name
        End Using
    End Function

    Public Function Open() As MainForm
        Dim f As New MainForm
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Expands the tree down to KeyName and selects that node, as clicks would.</summary>
    Public Function Reveal(ByVal f As MainForm, ByVal KeyName As String) As TreeNode
        Dim tree As TreeView = Part(Of TreeView)(f, "KeyTreeView")
        Dim parts() As String = KeyName.Split("\"c)
        Dim name As String = parts(0)
        Dim node As TreeNode = tree.Nodes.Find(name, False)(0)
        For i As Integer = 1 To parts.Length - 1
            node.Expand()
            name &= "\" & parts(i)
            node = node.Nodes.Find(name, False)(0)
        Next
        tree.SelectedNode = node
        f.ActiveControl = tree
        Return node
    End Function

    Public Function Values(ByVal f As MainForm) As ListView
        Return Part(Of ListView)(f, "ValueListView")
    End Function

    ''' <summary>Selects the value row named Name (the focused row too) and focuses the list.</summary>
    Public Function SelectValue(ByVal f As MainForm, ByVal Name As String) As ListViewItem
        Dim row As ListViewItem = Values(f).Items(Name)
        Values(f).SelectedItems.Clear()
        row.Selected = True
        row.Focused = True
        f.ActiveControl = Values(f)
        Return row
    End Function

    ''' <summary>Types Text into the node's open label editor and ends the edit, as Enter does.</summary>
    Public Sub TypeLabel(ByVal Node As TreeNode, ByVal Text As String)
        Node.TreeView.Controls.OfType(Of TextBox).First(Function(b) b.Visible).Text = Text
        Node.EndEdit(False)
    End Sub

    ''' <summary>A value row's label edit ends with Text: the list raises AfterLabelEdit (its editor
    ''' is not reachable from outside under Mono).</summary>
    Public Sub EndLabelEdit(ByVal List As ListView, ByVal Row As ListViewItem, ByVal Text As String)
        Raise(List, "OnAfterLabelEdit", New LabelEditEventArgs(Row.Index, Text))
    End Sub

    ''' <summary>
    ''' Answers the next file dialog with the file name it was given (Caption: Open or Save), once it has
    ''' listed its folder (Mono's dialog hangs on a click before that).
    ''' </summary>
    Public Sub ChooseFile(ByVal Caption As String)
        WhenShown(Of Form)(Sub(d)
                               Dim listed As Date = Now.AddSeconds(1)
                               WaitFor(Function() Now > listed)
                               d.Controls.OfType(Of Button).First(Function(b) b.Text = Caption).PerformClick()
                           End Sub)
    End Sub

    Public Function Fresh(ByVal KeyName As String) As RegistryKey
        Return Registry.CurrentUser.OpenSubKey(KeyName.Substring(KeyName.IndexOf("\"c) + 1))
    End Function
End Module
