Imports DevExpress.XtraBars
Imports CrackSoft.RegExplore.Registry
Imports BradeLor
Imports BradeLor.VALDETIA.Functions
Imports BradeLor.VALDETIA.Declares
Imports LidorSystems.IntegralUI
Imports LidorSystems.IntegralUI.Lists

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Unchecked rows are disabled entries kept only in the list file, so removing one rewrites
    ''' that file without it. Checked rows are live entries and are deleted from the registry or the
    ''' startup folder.
    ''' </summary>
    Private Sub RemoveEntry_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ot.ItemClick

        Dim entryLines As String
        Dim checkedValue As Boolean = True

        Dim answer As MsgBoxResult = MsgBox(Messages.ᢥᙂ, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Messages.ᢧᙂ)

        If answer = MsgBoxResult.Yes Then

            Dim isChecked As Boolean
            Dim index As Integer
            Dim entryKind As Object

            Try
                ' With no selection, or a Tag that is not an Integer, the cast throws and the
                ' click does nothing.
                isChecked = CType(ItemList.SelectedItem, ListBaseItem).Checked
                ' The Tag is the row's index into every EntryStore list.
                index = CType(CType(ItemList.SelectedItem, ObjectBase).Tag, Integer)
            Catch ex As Exception
                Exit Sub
            End Try

            If isChecked = False Then

                ' The flag is set before the loop so the loop below skips this entry. Only entries
                ' whose flag is still 0 are written back.
                EntryStore.ᤍᙂ.Item(index) = 1
                Dim listPath As String = AppPath() & Messages.mm

                Dim i As Integer
                ' The loop runs over the count of nt, so every other EntryStore list must hold at
                ' least as many items.
                For i = 0 To EntryStore.nt.Count - 1
                    If EntryStore.ᤍᙂ.Item(i) = 0 Then
                        ' One line per kept entry, fields in a fixed order, ending in CR LF.
                        ' Concatenating onto the unassigned string starts from an empty string.
                        entryLines += EntryStore.ᥥᙂ.Item(i) & Messages.ᢱᙂ & EntryStore.ᥧᙂ.Item(i) & Messages.ᣵᙂ & EntryStore.ᥣᙂ.Item(i) & Messages.ᣃᙂ & EntryStore.ᤉᙂ.Item(i) & Messages.ᣅᙂ & EntryStore.ᥨᙂ.Item(i) & Messages.ᣇᙂ & EntryStore.ᥩᙂ.Item(i) & ControlChars.Cr & ControlChars.Lf
                    End If
                Next

                Try
                    ' False overwrites the file, so it ends up holding only the kept entries.
                    My.Computer.FileSystem.WriteAllText(listPath, entryLines, False)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                ' DoEvents lets the busy cursor paint before the reload blocks the form.
                Me.Cursor = Cursors.AppStarting
                Application.DoEvents()

                LoadPackageList()

                Me.Cursor = Cursors.Arrow

            ElseIf isChecked = checkedValue Then

                Try

                    ' The kind picks the registry prefix to delete under. An empty kind means a
                    ' file in a startup folder, whose path is ᥧᙂ, then ml, then ᥣᙂ.
                    entryKind = EntryStore.ᥥᙂ.Item(index)

                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    If entryKind = Messages.mh Then
                        RegUtility.DeleteValue(EntryStore.ns & EntryStore.ᥧᙂ.Item(index), CType(EntryStore.ᥣᙂ.Item(index), String))
                    ElseIf entryKind = Messages.mj Then
                        RegUtility.DeleteValue(EntryStore.ᥰᙂ & EntryStore.ᥧᙂ.Item(index), CType(EntryStore.ᥣᙂ.Item(index), String))
                    ElseIf entryKind = "" Then
                        My.Computer.FileSystem.DeleteFile(EntryStore.ᥧᙂ.Item(index) & Messages.ml & EntryStore.ᥣᙂ.Item(index))
                    End If
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX
                    ' XXXXXXXXXXXXXXXXXXX Delete Branches XXXXXXXXXXXXXXXXXXXX

                Catch ex As Exception
                    ' The list is reloaded even after a failed delete, so the view shows what
                    ' actually remains.
                    MsgBox(ex)
                End Try

                Me.Cursor = Cursors.AppStarting
                Application.DoEvents()

                LoadPackageList()

                Me.Cursor = Cursors.Arrow

            End If

        End If

    End Sub

    Private Sub ShowDetails_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝑᙂ.ItemClick

        Dim caption As String
        Dim prForm As EditEntryForm = New EditEntryForm

        prForm.ᝧ.Image = ᝧ.Image
        prForm.pt.Text = StatusLabel1.Text
        caption = StatusItem1.Caption
        ' Mid$ is 1-based, so this drops the first 10 characters. For example, "0123456789abc"
        ' becomes "abc".
        caption = Mid$(caption, 11)
        prForm.ឳ.Text = caption
        prForm.ps.Image = StatusPicture.Image
        prForm.ᙑ.Text = StatusLabel.Text
        prForm.ᙗ.Text = DetailLabel.Text

        Dim pc As DialogResult = prForm.ShowDialog()
        If pc = DialogResult.OK Then

        End If

    End Sub

    Private Sub ShowAboutDialog()

        Dim cForm As frm_about = New frm_about

        ' Only a normal window centers the dialog on the form. Minimized or maximized windows
        ' center it on the screen.
        If Me.WindowState = FormWindowState.Minimized Then
            cForm.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            cForm.StartPosition = FormStartPosition.CenterParent
        Else
            cForm.StartPosition = FormStartPosition.CenterScreen
        End If

        Dim aesR1 As DialogResult = cForm.ShowDialog
        If aesR1 = DialogResult.OK Then
            ' An OK result from the about dialog changes the title and hides three bar items.
            Me.Text = "Startup Manager  -  XP Repair Pro 6"            ' XXXXXXXX Titel ändern XXXXXXXX

            ᤑ.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
            ᤋ.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
            ᣓ.Visibility = BarItemVisibility.Never                ' XXXXXXXX unsichtbar XXXXXXXX
        End If
    End Sub

    Private Sub AboutItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣟ.ItemClick

        ShowAboutDialog()

    End Sub

    Private Sub WebLink1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᤅ.ItemClick

        Browse(Domain("") & Messages.ᣉᙂ, "")

    End Sub
    Private Sub WebLink2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣱ.ItemClick

        Browse(Domain("") & Messages.ᣋᙂ, "")

    End Sub

    Private Sub EmptyItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᣥ.ItemClick

    End Sub

    Private Sub WebLink3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝯᙂ.ItemClick

        Browse(Domain("") & Messages.ᣍᙂ, "")

    End Sub
    Private Sub WebLink4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Browse(Domain("") & Messages.ᣏᙂ, "")

    End Sub

    Private Sub AboutMenuItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ShowAboutDialog()

    End Sub
    Private Sub AboutButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ShowAboutDialog()

    End Sub

    Private Sub HomepageItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Browse(Messages.ᣑᙂ, "")

    End Sub

    Private Sub CmdClipperItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.CmdClipper, "")

    End Sub

    Private Sub ComputerMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.ComputerMngt, "")

    End Sub

    Private Sub ExplorerItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.Explorer, "")

    End Sub

    Private Sub NotepadItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.Notepad, "")

    End Sub

    Private Sub RegEditorItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.RegEditor, "")

    End Sub

    Private Sub ServiceMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.ServiceMngt, "")

    End Sub

    Private Sub StartupMngtItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ឃᙂ.ItemClick

        Execute(Executable.StartupMngt, "")

    End Sub

    Private Sub TweakUIItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.TweakUI, "")

    End Sub

    Private Sub TweakUIButton_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Execute(Executable.TweakUI, "")

    End Sub

    Private Sub ExitItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Application.Exit()

    End Sub
    Private Sub HelpBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles HelpBrowser.DocumentCompleted

        Try

            _currentPath = HelpBrowser.DocumentText

            If InStr(_currentPath, Messages.ᣓᙂ) <> 0 Then
                ' The text starts 7 characters after where ᣕᙂ begins.
                _currentPath = Mid$(_currentPath, InStr(_currentPath, Messages.ᣕᙂ) + 7)
                ' Left keeps what lies more than one character before ᣗᙂ. For example, in "abcXYZ"
                ' with ᣗᙂ at position 4, Left(s, 2) keeps "ab". If ᣗᙂ is missing, the length is -2
                ' and Left throws. The empty Catch then leaves _rawEntries as it was.
                _currentPath = Strings.Left(_currentPath, InStr(_currentPath, Messages.ᣗᙂ) - 2)
                _rawEntries = Split(_currentPath, Messages.ᣳᙂ)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ox.Click

    End Sub
    Private Sub EntryInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ᝋᙂ.ItemClick

        Dim index As Integer
        Try
            index = CType(CType(ItemList.SelectedItem, ObjectBase).Tag, Integer)
        Catch ex As Exception
            Exit Sub
        End Try

        ' The lookup query is built from nt, the bare file name from ᥨᙂ and ᥩᙂ, all at the
        ' selected row's index.
        Browse(Domain("") & Messages.ᣛᙂ & EntryStore.nt.Item(index) & Messages.ᣝᙂ & GetFileNameFromPath(CType(EntryStore.ᥨᙂ.Item(index), String)) & Messages.ᣟᙂ & EntryStore.ᥩᙂ.Item(index), "")

    End Sub

    Private Sub HelpItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        System.Windows.Forms.Help.ShowHelp(Me, Messages.ᣡᙂ, Messages.ᣣᙂ)

    End Sub

#Region " Declaration "

#End Region

#Region " Componants "

#End Region

End Class
