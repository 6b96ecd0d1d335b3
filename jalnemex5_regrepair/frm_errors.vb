' Shows the errors found for the category selected in frm_scanner's list and lets the user act on
' them: ignore one, check or uncheck all rows, open a key in regedit, export to a file, or copy a
' field. Every entry lives in parallel Category_ lists that share one index, plus matching
' Category_Ignored_ lists. The hash in Category_Hash ties a row to its entry. IgnoreSelectedItem
' moves one entry's fields from the active lists to the ignored ones, records it under the Ignored
' registry branch and lowers the scan counts. Load and the clipboard handlers read the same lists
' by hash.
Imports Microsoft.Win32
Imports BradeLor
Public Class frm_errors
    Public Sub New()
        ' Form skins are switched on before InitializeComponent so that the DevExpress skin
        ' applies to this form when its controls are built.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
    End Sub

    Private Sub frm_errors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CategoryNumber As Integer
        ' The row position in the scanner's category list is the category number. Active entries
        ' store it as text, so it is compared with ToString below.
        CategoryNumber = frm_scanner.RichListView1.SelectedItem.Index

        Me.RichListView1.Items.Clear()

        ' Layout is held until every row is added and resumed at the end of Load, so the list is
        ' laid out once.
        RichListView1.SuspendLayout()

        Dim q As Integer

        Dim NewItem As LidorSystems.IntegralUI.Lists.ListViewItem
        Dim SubItem As LidorSystems.IntegralUI.Lists.ListViewSubItem
        'scans each error from the Category_Category array, and checks to see if it should be displayed (IE - To show NLTB errors in the NLTB context, etc)
        For q = 0 To Category_Category.Count - 1
            ' Active entries match on the numeric category. Ignored entries, in the second loop,
            ' match on the category short name, since that is what IgnoreSelectedItem stores in
            ' Category_Ignored_Category.
            If Category_Category(q).ToString = CategoryNumber.ToString Then

                NewItem = New LidorSystems.IntegralUI.Lists.ListViewItem

                ' The row Tag holds the entry's hash. IgnoreSelectedItem and FocusedEntry use it
                ' to find the entry again after rows or list items have been removed.
                NewItem.Tag = Category_Hash(q)

                NewItem.ImageIndex = CategoryNumber
                NewItem.SelectedImageIndex = CategoryNumber
                SubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                ' The first sub-item's Tag holds the registry key that the regedit menu item
                ' opens.
                SubItem.Tag = Category_Keys(q)
                ' Items.Count is read before the row is added, so numbering starts at 0. For
                ' example, the third row added gets "2".
                SubItem.Text = RichListView1.Items.Count
                NewItem.SubItems.Add(SubItem)
                Dim tmpstring As String = String.Empty
                Dim ArrayD As String()
                ArrayD = Split(Category_Description(q), vbNewLine)
                tmpstring = "<div><p><font color=" & ControlChars.Quote & "#006E12" & ControlChars.Quote & _
                            " size=" & ControlChars.Quote & "10" & ControlChars.Quote & ">" & ArrayD(0) & "</font></p>"
                tmpstring = tmpstring & "<p style=" & ControlChars.Quote & "textcolor:Gray" & ControlChars.Quote & "><font color=" & _
                            ControlChars.Quote & "Black" & ControlChars.Quote & ">     " & ArrayD(2) & "</font></p></div>"

                SubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                SubItem.Content = tmpstring
                NewItem.SubItems.Add(SubItem)

                Me.RichListView1.Items.Add(NewItem)
            End If
        Next q
        'scans each error from the Category_Ignored_Category array, and checks to see if it should be displayed (IE - To show NLTB errors in the NLTB context, etc)
        For q = 0 To Category_Ignored_Category.Count - 1
            If Category_Ignored_Category(q).ToString = ReturnCategoryStringFromIndex(CategoryNumber) Then

                NewItem = New LidorSystems.IntegralUI.Lists.ListViewItem
                ' Ignored rows get no checkbox, a fixed image 11 and no Tag, so the hash lookups
                ' in FocusedEntry find no entry for them.
                NewItem.CheckBoxVisible = False

                NewItem.ImageIndex = 11
                NewItem.SelectedImageIndex = 11
                SubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                SubItem.Text = RichListView1.Items.Count
                NewItem.SubItems.Add(SubItem)
                Dim tmpstring As String = String.Empty
                Dim ArrayD As String()
                ArrayD = Split(Category_Ignored_Description(q), vbNewLine)
                tmpstring = "<div><p><font color=" & ControlChars.Quote & "#2c800b" & ControlChars.Quote & _
                            " size=" & ControlChars.Quote & "10" & ControlChars.Quote & ">" & ArrayD(0) & "</font></p>"
                tmpstring = tmpstring & "<p style=" & ControlChars.Quote & "textcolor:Gray" & ControlChars.Quote & "><font color=" & _
                            ControlChars.Quote & "Black" & ControlChars.Quote & ">     " & ArrayD(2) & "</font></p></div>"

                SubItem = New LidorSystems.IntegralUI.Lists.ListViewSubItem
                SubItem.Content = tmpstring
                NewItem.SubItems.Add(SubItem)

                Me.RichListView1.Items.Add(NewItem)
            End If
        Next q

        ' The count covers both active and ignored rows of this category.
        BarStaticItem1.Caption = RichListView1.Items.Count & " Errors Discovered in this category"
        RichListView1.ResumeLayout()
    End Sub

    Private Sub CM_ErrorList_Button02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button02.Click
        IgnoreSelectedItem()
    End Sub

    Public Sub IgnoreSelectedItem()
        Dim index As Integer, KeyIndex As String, CategoryName As String, CategoryNameIndex As Integer
        Try
            ' SelectedItem is Nothing when no row is selected. Reading its Index then throws,
            ' which ends the method before anything is changed.
            index = RichListView1.SelectedItem.Index
        Catch ex As Exception
            'Do Nothing, Just prevents from crashing the system.
            Exit Sub
        End Try

        KeyIndex = RichListView1.Items(index).Tag

        CategoryName = ReturnCategoryStringFromIndex(frm_scanner.RichListView1.SelectedItem.Index)

        Dim p As Integer
        ' The loop does not stop early, so if a hash appears twice, the last matching position is
        ' used.
        For p = 0 To Category_Hash.Count - 1
            If Category_Hash(p) = KeyIndex Then
                index = p
            End If
        Next p

        Dim tc As Integer
        ' Only slots 1 to 11 are matched by short name. The matching slot's error count is lowered
        ' at the end.
        For tc = 1 To 11
            If CategoryName = ScanCategory(tc).CategoryShortName Then

                CategoryNameIndex = tc
            End If
        Next tc

        ' All eight fields are copied to the ignored lists and then removed from the active lists
        ' at the same index, so every active list keeps the same length and alignment.
        Category_Ignored_Data.Add(Category_Data(index))
        Category_Ignored_Values.Add(Category_Values(index))
        Category_Ignored_Keys.Add(Category_Keys(index))
        Category_Ignored_Description.Add(Category_Description(index))
        Category_Ignored_Threat.Add(Category_Threat(index))
        Category_Ignored_Status.Add(Category_Status(index))
        Category_Ignored_Category.Add(CategoryName)
        Category_Ignored_Hash.Add(Category_Hash(index))

        Category_Data.RemoveAt(index)
        Category_Values.RemoveAt(index)
        Category_Keys.RemoveAt(index)
        Category_Description.RemoveAt(index)
        Category_Threat.RemoveAt(index)
        Category_Status.RemoveAt(index)
        Category_Category.RemoveAt(index)
        Category_Hash.RemoveAt(index)
        Dim ActualLoc As String
        ' An ignored entry is stored under a subkey named by its hash. If that subkey already
        ' exists, random names are tried until one is unused, and the new name replaces the hash
        ' just added to the ignored list.
        If DDX.Registry.IsKey(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Ignored\" & CategoryName & "\" & KeyIndex) Then
            Do
                KeyIndex = DDX.Common.RndNum()
            Loop While DDX.Registry.IsKey(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Ignored\" & CategoryName & "\" & KeyIndex)
            Category_Ignored_Hash(Category_Ignored_Hash.Count - 1) = KeyIndex
        End If
        ' IsKey takes the hive separately, but My.Computer.Registry.SetValue needs a full key name
        ' that begins with a hive name, so the True form of the path is used here. SetValue
        ' creates the key if it is missing.
        ActualLoc = DDX.Common.SevenFixRegistry(True) & "RegistryRepair\Ignored\" & CategoryName & "\" & KeyIndex
        ' The entry's fields are the ones just moved to the end of the ignored lists.
        Dim last As Integer = Category_Ignored_Hash.Count - 1

        My.Computer.Registry.SetValue(ActualLoc, "Key", CStr(Category_Ignored_Keys(last)), RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Value", CStr(Category_Ignored_Values(last)), RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Data", CStr(Category_Ignored_Data(last)), RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Threat", CStr(Category_Ignored_Threat(last)), RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Status", "Ignored", RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Description", CStr(Category_Ignored_Description(last)), RegistryValueKind.String)
        My.Computer.Registry.SetValue(ActualLoc, "Location", CategoryName, RegistryValueKind.String)

        ' The row is removed after the list data, while it is still the selected one.
        RichListView1.Items.RemoveAt(RichListView1.SelectedItem.Index)
        ' Both the slot 0 count and the ignored entry's own category count go down by one.
        ScanCategory(0).TotalErrors = Val(ScanCategory(0).TotalErrors - 1)
        ScanCategory(CategoryNameIndex).TotalErrors = Val(ScanCategory(CategoryNameIndex).TotalErrors - 1)
    End Sub

    Private Sub CM_ErrorList_Button03_Drop01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button03_Drop01.Click
        Dim tmp As Integer
        ' Checks every row in the list.
        For tmp = 0 To RichListView1.Items.Count - 1
            RichListView1.Items(tmp).Checked = True
        Next
    End Sub

    Private Sub CM_ErrorList_Button03_Drop02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button03_Drop02.Click
        Dim tmp As Integer
        ' Unchecks every row in the list.
        For tmp = 0 To RichListView1.Items.Count - 1
            RichListView1.Items(tmp).Checked = False
        Next
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            ' Ignored rows have no key in their first sub-item's Tag. Any error from the lookup or
            ' the launch is swallowed.
            LaunchRegedit(RichListView1.SelectedItem.SubItems(0).Tag)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LaunchRegedit(ByVal Link As String)
        ' Any failing step is skipped and the next one runs, so the root and existence checks are
        ' what stop a launch.
        On Error Resume Next
        Dim root As RegistryKey = Nothing
        Dim Path As String = ""
        ' GetRootKeyAndPath is expected to fill root and Path from the full key text. If root
        ' stays Nothing, nothing is launched.
        GetRootKeyAndPath(Link, root, Path)
        If root Is Nothing Then Exit Sub
        If Not DDX.Registry.IsKey(root, Path) Then Exit Sub
        ' Regedit is started with /jumpto and the quoted key, but only when the key still exists.
        DDX.Registry.Execute(DDX.Declares.Executable.regedit, "RunAs /jumpto " & ControlChars.Quote & Link & ControlChars.Quote)
    End Sub

    Private Sub CM_ErrorList_Button04_Drop02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button04_Drop02.Click
        ExportErrorstoFile2()
    End Sub

    Private Sub ExportErrorstoFile2()
        Dim ErrorCategory As String, ErrorData As String, ErrorDescription As String, ErrorReplaceData As String
        Dim ErrorText As String = ""
        Dim ErrorValue As String
        Dim delimiter As String
        Dim result As DialogResult = ExporttoFile.ShowDialog()
        If result = DialogResult.OK Then
            ' The second filter in the dialog gives comma-separated output. Any other choice gives
            ' tab-separated output.
            Select Case ExporttoFile.FilterIndex
                Case 2
                    delimiter = ","
                Case Else
                    delimiter = vbTab
            End Select

            ErrorText = "Error Name" & delimiter & "Threat" & delimiter & "Error Value" & delimiter & "Location" & vbNewLine

            Dim Tmp3 As Integer
            ' Every active entry is written, across all categories and not just the one shown.
            ' Ignored entries are left out.
            For Tmp3 = 0 To Category_Data.Count - 1
                ErrorCategory = Category_Category(Tmp3)
                ErrorValue = Category_Keys(Tmp3)
                ErrorReplaceData = Category_Values(Tmp3)
                ErrorData = Category_Data(Tmp3)
                ErrorDescription = Replace(Category_Description(Tmp3), vbNewLine, "  ")

                ' Each entry takes two lines: first its category, key, value and data joined by
                ' the delimiter, then its description with line breaks flattened to double spaces.
                ErrorText = ErrorText & ErrorCategory & delimiter & ErrorValue & delimiter & ErrorReplaceData & delimiter & ErrorData & vbNewLine & ErrorDescription & vbNewLine
            Next Tmp3
            ExporttoFile.AddExtension = True

            ' Passing False to WriteAllText overwrites any existing file instead of appending.
            My.Computer.FileSystem.WriteAllText(ExporttoFile.FileName, ErrorText, False)
        End If

    End Sub

    Private Sub CM_ErrorList_Button04_Drop03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button04_Drop03.Click
        ' Copies the focused row's value field.
        Clipboard.SetText(FocusedEntry(Category_Values))
    End Sub

    Private Sub CM_ErrorList_Button04_Drop04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button04_Drop04.Click
        ' Copies the focused row's description, with its line breaks turned into double spaces.
        Clipboard.SetText(Replace(FocusedEntry(Category_Description), vbNewLine, "  "))
    End Sub

    Private Sub CM_ErrorList_Button04_Drop05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_ErrorList_Button04_Drop05.Click
        ' Copies the focused row's registry key.
        Clipboard.SetText(FocusedEntry(Category_Keys))
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Copies the focused row's data field.
        Clipboard.SetText(FocusedEntry(Category_Data))
    End Sub

    ''' <summary>
    ''' The focused row's field from one of the parallel Category_ lists, found by the hash in the
    ''' row's Tag; "" for a row with no entry there (an ignored one).
    ''' </summary>
    Private Function FocusedEntry(ByVal list As ArrayList) As String
        ' IndexOf matches the row's hash against Category_Hash, so the result stays correct after
        ' earlier entries have been removed and positions have shifted.
        Dim index As Integer = Category_Hash.IndexOf(RichListView1.FocusedItem.Tag)
        If index < 0 Then Return ""
        Return CStr(list(index))
    End Function

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        ' Shows a fixed message that explains why repaired errors can come back and what the user
        ' can do.
        ddxMsg.DisplayLocal("Windows and other programs installed on your computer are the root cause of errors discovered by XP Repair Pro." & vbNewLine & vbNewLine & "Using these programs can cause the error to return, and the scanner will repair the error, but the error is re-created" _
                    & vbNewLine & "each time it is run.  The only way to remedy this scenario is to remove the program, or see if there is an update for it." & vbNewLine & vbNewLine & "If you have a recurring error, please contact our technical support and we will investigate it.", "Returning Errors", ddxMsg.DDXButtons.OK, DDX.Common.GetFileImage("res_32x32_info"), MessageBoxDefaultButton.Button1, "OK", "OK", "OK")
    End Sub

    Private Sub RichListView1_AfterCheck(ByVal sender As System.Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles RichListView1.AfterCheck

    End Sub
End Class
