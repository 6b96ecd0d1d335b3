' Shows the registry-repair backups kept under the current user's RegistryRepair\Backup key and
' lets the user view, delete or restore them, and create or open Windows System Restore points.
' PopulateBackups fills RichListView1 with one item per backup subkey and tags each item with its
' key name. ViewBackupDetails, DeleteBackup and RestoreSelected all read that tag from the focused
' item, so they act on whichever backup has focus. Load reads toolbar visibility, bar layout and
' window placement from the Recovery settings and FormClosing writes them back, so both must use
' the same value names and key paths.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports BradeLor
Imports reg = BradeLor.VALDETIA.Registry
#Region "Backup.vb"
Public Class backup
  Public Sub New()
    DevExpress.Skins.SkinManager.EnableFormSkins()
    InitializeComponent()
  End Sub
  Private Sub backup_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    ' Read again on every activation, so a change to the AlwaysonTop setting made in another
    ' window takes effect when this form regains focus; any nonzero value makes the form topmost.
    Me.TopMost = reg.RegIntegerRead("Main", "AlwaysonTop", 0)
    DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(reg.RegStringRead("Main", "Skin", "iMaginary"))
  End Sub
  ''' <summary>
  ''' Assigns each menu button a 16x16 glyph loaded by file name. Some buttons are assigned more
  ''' than once, and the last assignment in the list is the glyph that shows.
  ''' </summary>
  Private Sub LoadImages()
    '// Menu
    BarButtonItem17.Glyph = DDX.Common.GetFileImage("res_16x16_exit.png")
    BarButtonItem19.Glyph = DDX.Common.GetFileImage("res_16x16_recoverycenter.png")
    BarButtonItem16.Glyph = DDX.Common.GetFileImage("res_16x16_arguments.png")
    BarButtonItem24.Glyph = DDX.Common.GetFileImage("res_16x16_arguments.png")
    BarButtonItem10.Glyph = DDX.Common.GetFileImage("res_16x16_regrepair.png")
    BarButtonItem18.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
    BarButtonItem13.Glyph = DDX.Common.GetFileImage("res_16x16_recoverycenter.png") 
    BarButtonItem20.Glyph = DDX.Common.GetFileImage("res_16x16_regrepair.png")
    BarButtonItem21.Glyph = DDX.Common.GetFileImage("res_16x16_startup.png")
    BarButtonItem22.Glyph = DDX.Common.GetFileImage("res_16x16_defrag.png")
    BarButtonItem23.Glyph = DDX.Common.GetFileImage("res_16x16_regedit.png")
    BarButtonItem24.Glyph = DDX.Common.GetFileImage("res_16x16_diskcleanup.png")
    BarButtonItem25.Glyph = DDX.Common.GetFileImage("res_16x16_checkup.png")
    BarButtonItem6.Glyph = DDX.Common.GetFileImage("res_16x16_help_round.png")
    BarButtonItem7.Glyph = DDX.Common.GetFileImage("res_16x16_productupdates.png")
    BarButtonItem10.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
    BarButtonItem1.Glyph = DDX.Common.GetFileImage("jalnemex5_16.png")
    BarButtonItem5.Glyph = DDX.Common.GetFileImage("res_16x16_greenrefresh.png")
    BarButtonItem13.Glyph = DDX.Common.GetFileImage("res_16x16_xdelete.png")
    BarButtonItem4.Glyph = DDX.Common.GetFileImage("res_16x16_xdelete.png")
    '// Navbar
    NavBarItem3.SmallImage = BarButtonItem4.Glyph
    ' The logo belongs to MainForm, the dialog that ViewBackupDetails later opens, so the logo is
    ' set before that dialog is first shown.
    MainForm.LogoPictureBox.Image = DDX.Common.GetFileImage("res_32x32_recoverycenter")
  End Sub
  ''' <summary>
  ''' Saves window state, size and position under Recovery for RestoreWindowPlacement to read on the
  ''' next load. The form is put back to Normal before its size is read, so the stored Width and
  ''' Height are the normal bounds. A maximized form stores State 2 (FormWindowState.Maximized) and
  ''' reopens maximized; a minimized form stores 0, so it never reopens minimized.
  ''' </summary>
  Private Sub backup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    Dim RegState As Integer
    Select Case Me.WindowState
      Case FormWindowState.Maximized
        RegState = Me.WindowState
        Me.WindowState = FormWindowState.Normal
      Case FormWindowState.Minimized
        Me.Visible = True
        RegState = 0
        Me.WindowState = FormWindowState.Normal
      Case FormWindowState.Normal
        RegState = 0
    End Select
    ' Lets the switch to Normal take effect before Height, Width, Left and Top are read below.
    Application.DoEvents()
    reg.RegIntegerWrite("Recovery", "State", RegState)
    reg.RegIntegerWrite("Recovery", "Height", Me.Height)
    reg.RegIntegerWrite("Recovery", "Width", Me.Width)
    reg.RegIntegerWrite("Recovery", "X", Me.Left)
    reg.RegIntegerWrite("Recovery", "Y", Me.Top)
    ' Load restores both layouts from this same key, so the two paths must stay identical.
    NavBarControl1.SaveToRegistry(DDX.Common.SevenFixRegistry(True) & "\Recovery")
    BarManager1.SaveLayoutToRegistry(DDX.Common.SevenFixRegistry(True) & "\Recovery")
  End Sub
  ''' <summary>
  ''' Clears and refills the backup list from the subkeys of RegistryRepair\Backup. Each item gets
  ''' an icon subitem and an HTML subitem showing the date and the number of values in that backup,
  ''' and its Tag holds the subkey name that the other actions use.
  ''' </summary>
  Private Sub PopulateBackups()
    RichListView1.Items.Clear()
    ' reset listview
    Dim sBackups() As String = reg.GetAllKeys(Microsoft.Win32.Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Backup\")  ' return all backups
    Dim sBackupValues() As String
    Try
      ' Array.Reverse throws when GetAllKeys returns Nothing, and the method then exits with the
      ' list already cleared and the status caption unchanged.
      Array.Reverse(sBackups)
    Catch ex As Exception
      Exit Sub
    End Try
    Dim sKey As String
    Dim lvItem As LidorSystems.IntegralUI.Lists.ListViewItem
    Dim lvSub As LidorSystems.IntegralUI.Lists.ListViewSubItem
    For i As Integer = 0 To sBackups.Length - 1
      ' The values under each backup key are the repaired entries, so the length of sBackupValues
      ' is the "Repaired Errors" count shown for that backup.
      DDX.Registry.GetAllValues(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Backup\" & sBackups(i), sBackupValues)
      lvItem = New LidorSystems.IntegralUI.Lists.ListViewItem
      lvItem.Tag = sBackups(i)
      lvSub = New LidorSystems.IntegralUI.Lists.ListViewSubItem
      lvSub.ImageIndex = 0
      lvItem.SubItems.Add(lvSub)
      ' Chr(34) supplies the double quotes around attribute values. The subkey name is passed to
      ' UNIX_ToDate to produce the date shown for the backup.
      sKey = "<div><p><font color=" & Chr(34) & "#006E12" & Chr(34) & " size=" & Chr(34) & "10" & Chr(34) & "> Repair Operation on " & DDX.Common.UNIX_ToDate(sBackups(i)) & "</font></p>"
      sKey = sKey & "<p style=" & Chr(34) & "textcolor:Gray" & Chr(34) & ">" & "<font color=" & Chr(34) & "Black" & Chr(34) & ">" & "     " & sBackupValues.Length.ToString & " Repaired Errors" & "</font></p></div>"
      lvSub = New LidorSystems.IntegralUI.Lists.ListViewSubItem
      lvSub.Content = sKey
      lvItem.SubItems.Add(lvSub)
      RichListView1.Items.Add(lvItem)
    Next
    ' Counts the subkeys, including any added with no values in them.
    BarStaticItem1.Caption = sBackups.Length & " Backups"
  End Sub
#Region "Backup List"
  ''' <summary>
  ''' Runs in this order: list, images, skin, icon, bar visibility, saved layouts, and then window
  ''' placement last, so the saved size and position are applied after everything else.
  ''' </summary>
  Private Sub backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    PopulateBackups()
    LoadImages()
    DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(reg.RegStringRead("Main", "Skin", "iMaginary"))
    Me.Icon = My.Resources.jalnemex5_recovery_full_notcomp
    ' Only a stored 0 hides a bar. The check handlers store the Checked value, so any nonzero
    ' value, or no value at all (default 1), leaves the bar shown and checked.
    If reg.RegIntegerRead("Recovery", "Toolbar", 1) = 0 Then : BarCheckItem1.Checked = False : Bar1.Visible = False : Else : BarCheckItem1.Checked = True : End If
    If reg.RegIntegerRead("Recovery", "Statusbar", 1) = 0 Then : BarCheckItem2.Checked = False : Bar3.Visible = False : Else : BarCheckItem2.Checked = True : End If
    If reg.RegIntegerRead("Recovery", "Sidepanel", 1) = 0 Then : PanelControl3.Visible = False : Else : BarCheckItem3.Checked = True : PanelControl3.Visible = True : End If
    '// restore toolbar & bar layout
    NavBarControl1.RestoreFromRegistry(DDX.Common.SevenFixRegistry(True) & "\Recovery")
    BarManager1.RestoreLayoutFromRegistry(DDX.Common.SevenFixRegistry(True) & "\Recovery")
    '// set size & position of form
    RestoreWindowPlacement()
  End Sub
  ''' <summary>
  ''' On the very first load the form is centered and Firstloadsize is set to 1. From then on the
  ''' saved size and state are applied. A saved X of 0 counts as no saved position, so a form closed
  ''' at the left screen edge reopens centered.
  ''' </summary>
  Private Sub RestoreWindowPlacement()
    If reg.RegIntegerRead("Recovery", "Firstloadsize", 0) = 1 Then
      Me.Width = reg.RegIntegerRead("Recovery", "Width", 0)
      Me.Height = reg.RegIntegerRead("Recovery", "Height", 0)
      ' The stored integer is cast straight to FormWindowState, so 0 gives Normal and 2 gives
      ' Maximized.
      Me.WindowState = reg.RegIntegerRead("Recovery", "State", 0)
      If reg.RegIntegerRead("Recovery", "X", 0) = 0 Then
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Left = Me.Left + (Me.Width / 2) - Me.Width / 2
        Me.Top = Me.Top + (Me.Height / 2) - Me.Height / 2
      Else
        ' Manual: Mono centers a CenterScreen form after Load, over the saved place.
        Me.StartPosition = FormStartPosition.Manual
        Me.Left = reg.RegIntegerRead("Recovery", "X", 0)
        Me.Top = reg.RegIntegerRead("Recovery", "Y", 0)
      End If
    Else
      Me.StartPosition = FormStartPosition.CenterScreen
      reg.RegIntegerWrite("Recovery", "Firstloadsize", 1)
    End If
    Me.TopMost = reg.RegIntegerRead("Main", "AlwaysonTop", 0)
  End Sub
  Private Sub NavBarItem2_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
    ViewBackupDetails()
  End Sub
  ''' <summary>
  ''' Fills MainForm's list with the entries of the focused backup, grouped by category, and shows
  ''' that list as a modal dialog. When no item has focus, reading FocusedItem.Tag throws, and the
  ''' catch exits before any group or icon is added.
  ''' </summary>
  Private Sub ViewBackupDetails()
    Dim sKeyDetails() As String = {"", "", "", ""}
    Dim valueNames As String()
    '// populate list
    LoadCategories()
    MainForm.PageListView.Items.Clear()
    MainForm.PageListView.Groups.Clear()
    MainForm.IconImageList.Images.Clear()
    Try
      DDX.Registry.GetAllValues(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Backup\" & RichListView1.FocusedItem.Tag, valueNames)
    Catch e As Exception
      Exit Sub
    End Try
    For y As Integer = 1 To 11
      MainForm.IconImageList.Images.Add(ScanCategory(y).CategoryShortName, DDX.Common.ReturnIcon(ScanCategory(y).Category16Image))
      MainForm.PageListView.Groups.Add(ScanCategory(y).CategoryShortName, ScanCategory(y).CategoryLongName)
    Next
    For x As Integer = 0 To valueNames.Length - 1
      ' Each value is a four-string array of "label: text" entries: 0 location, 1 value name, 2
      ' data, 3 category. GetValue needs a full key name that begins with the hive, which is why
      ' this call uses SevenFixRegistry(True) and not the Registry.CurrentUser form used above.
      sKeyDetails = My.Computer.Registry.GetValue(DDX.Common.SevenFixRegistry(True) & "RegistryRepair\Backup\" & RichListView1.FocusedItem.Tag, valueNames(x), "ERP")
      Dim lvItem As New ListViewItem
      Dim lvSubItem As New ListViewItem.ListViewSubItem
      ' Mid from InStr(":") + 2 skips the colon and the space after it. For "Category:
      ' ApplicationPaths" the colon is at 9, so the text starts at 11 and gives
      ' "ApplicationPaths".
      lvItem.Text = Mid$(sKeyDetails(1), InStr(sKeyDetails(1), ":") + 2)
      lvItem.ImageKey = Mid$(sKeyDetails(3), InStr(sKeyDetails(3), ":") + 2)
      ' The category text picks the group. If no group has that key, the item is left outside any
      ' group.
      lvItem.Group = MainForm.PageListView.Groups(lvItem.ImageKey)
      lvSubItem = New ListViewItem.ListViewSubItem
      ' Stored data can span several lines, so line breaks become spaces to keep the column on one
      ' line.
      lvSubItem.Text = Replace(Mid$(sKeyDetails(2), InStr(sKeyDetails(2), ":") + 2), vbCrLf, " ")
      lvItem.SubItems.Add(lvSubItem)
      lvSubItem = New ListViewItem.ListViewSubItem
      lvSubItem.Text = Mid$(sKeyDetails(0), InStr(sKeyDetails(0), ":") + 2)
      lvItem.SubItems.Add(lvSubItem)
      MainForm.PageListView.Items.Add(lvItem)
    Next x
    MainForm.StatusItem.Caption = valueNames.Length & " Items"
    MainForm.ShowDialog()
  End Sub
#End Region
#Region "Delete Backup"
  Private Sub NavBarItem3_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
    DeleteBackup()
  End Sub
  ''' <summary>
  ''' Asks for confirmation, with Cancel as the default button, and then deletes the focused
  ''' backup's whole subkey. The list is then rebuilt so the deleted backup's item does not stay on
  ''' screen.
  ''' </summary>
  Private Sub DeleteBackup()
    Dim result As New DialogResult()
    result = ddxMsg.DisplayLocal("Are you sure you want to delete the selected backup?", _
                                 "Confirm Backup Deletion", ddxMsg.DDXButtons.YesNo, DDX.Common.GetFileImage("res_32x32_delete"), _
                                 MessageBoxDefaultButton.Button2, "Delete", "Cancel", "OK")
    If result = DialogResult.Yes Then
      Try
        ' With no backup focused, reading its Tag throws and the message shows.
        Dim sTag As String = RichListView1.FocusedItem.Tag
      Catch
        ddxMsg.DisplayLocal("You must select a backup to delete.", "No Backup Selected", ddxMsg.DDXButtons.OK, DDX.Common.GetFileImage("res_32x32_info"), MessageBoxDefaultButton.Button1, "OK", "OK", "OK")
        Exit Sub
      End Try
      reg.DeleteKey(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Backup\" & RichListView1.FocusedItem.Tag)
      RichListView1.SelectedItems.Clear()
      PopulateBackups()
    End If
  End Sub
#End Region
#Region "System Restore Point"
  ''' <summary>
  ''' Called on every list selection. On Error Resume Next means that any failure here is skipped.
  ''' Enabling LinkLabel1 turns on the link that runs RestoreSelected.
  ''' </summary>
  Private Sub SelectItem(ByVal Index As Integer)
    On Error Resume Next
    LinkLabel1.Enabled = True
    Dim strTitle As String
    LabelControl1.Text = strTitle
    Dim strSummary As String
    LabelControl2.Text = strSummary
    Application.DoEvents()
  End Sub
  Public Function CreatePoint(ByVal name As String) As Boolean
    Dim lResult As Object
    Dim objRestore As Object
    ' Binds through WMI to the SystemRestore class in the root\default namespace of the local
    ' machine.
    objRestore = GetObject("winmgmts:\\.\root\default:Systemrestore")
    If (Not objRestore Is Nothing) Then
      ' This calls the WMI SystemRestore CreateRestorePoint method with type 12 (MODIFY_SETTINGS)
      ' and event 100 (BEGIN_SYSTEM_CHANGE). A return of 0 means success. If objRestore is Nothing, the
      ' function returns its default of False.
      lResult = objRestore.CreateRestorePoint(name, 12, 100)
      If lResult = 0 Then
        CreatePoint = True
      Else
        CreatePoint = False
      End If
    End If
  End Function
  ''' <summary>
  ''' Gets a restore-point name from TopMostDialog and shows progress in BarStaticItem2. A False
  ''' result from CreatePoint becomes an exception, so failures from WMI binding and failed
  ''' creations share one catch, which resets the cursor and shows the message.
  ''' </summary>
  Private Sub CreateRestorePoint()
    Dim result As New DialogResult()
    result = TopMostDialog.ShowDialog
    If result = Windows.Forms.DialogResult.OK Then
      Try
        BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        BarStaticItem2.Caption = "Creating Restore Point..."
        Me.Cursor = Cursors.WaitCursor
        If Not CreatePoint(TopMostDialog.InputEdit.Text) Then Throw New Exception("The restore point could not be created.")
        Me.Cursor = Cursors.Arrow
        BarStaticItem2.Caption = "Restore Point Created"
      Catch ex As Exception
        Me.Cursor = Cursors.Arrow
        MsgBox(ex.Message)
      End Try
    End If
  End Sub
  Private Sub NavBarItem4_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
    CreateRestorePoint()
  End Sub
  Private Sub NavBarItem5_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
    LaunchRestoreTool()
  End Sub
#End Region
#Region "Toolbar Buttons & Menu Items"
  Private Sub BarCheckItem1_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
    If BarCheckItem1.Checked = True Then : Bar1.Visible = True : Else : Bar1.Visible = False : End If
    ' Stores the Checked value, and Load treats any nonzero value as visible. The same holds for
    ' the status bar and side panel handlers below.
    reg.RegIntegerWrite("Recovery", "Toolbar", BarCheckItem1.Checked)

  End Sub
  Private Sub BarCheckItem2_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
    If BarCheckItem2.Checked = True Then : Bar3.Visible = True : Else : Bar3.Visible = False : End If
    reg.RegIntegerWrite("Recovery", "Statusbar", BarCheckItem2.Checked)
  End Sub
  Private Sub BarCheckItem3_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
    If BarCheckItem3.Checked = True Then : PanelControl3.Visible = True : Else : PanelControl3.Visible = False : End If
    reg.RegIntegerWrite("Recovery", "Sidepanel", BarCheckItem3.Checked)
  End Sub
  Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
    ViewBackupDetails()
  End Sub
  Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
    DeleteBackup()
  End Sub
  Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
    PopulateBackups()
  End Sub
#End Region
#Region "Restore Backup"
  ''' <summary>
  ''' Puts the focused backup's entries back. Entries in the three .reg-text categories are
  ''' collected into one REGEDIT4 file that regedit imports silently. Shortcut entries are rebuilt
  ''' as files. All other entries are written straight back to the registry.
  ''' </summary>
  Public Sub RestoreSelected()
    Dim sKeyDetails() As String = {"", "", "", ""}
    Dim sBackups() As String
    Dim sRegText As String
    Dim sAdditionalInfo, sLocation, sCategory, sRegNameKey As String
    ' With no backup selected there is nothing to restore.
    If RichListView1.FocusedItem Is Nothing Then Exit Sub
    Try
      Select Case ddxMsg.DisplayLocal("Please confirm that you wish to restore the selected backup.", "Confirm Backup Restoration", ddxMsg.DDXButtons.YesNo, DDX.Common.GetFileImage("res_32x32_recoverycenter"), _
                                      MessageBoxDefaultButton.Button2, "Restore", "Cancel", "OK")
        Case DialogResult.Yes
        Case Else : Exit Sub
      End Select
    Catch ex As Exception
      Exit Sub
    End Try
    sRegText = "REGEDIT4" & vbCrLf
    ' A backup deleted since the list was filled has nothing to restore.
    If Not DDX.Registry.GetAllValues(Registry.CurrentUser, DDX.Common.SevenFixRegistry(False) & "RegistryRepair\Backup\" & RichListView1.FocusedItem.Tag, sBackups) Then Exit Sub
    For x = 0 To sBackups.Length - 1
      sKeyDetails = My.Computer.Registry.GetValue(DDX.Common.SevenFixRegistry(True) & "RegistryRepair\Backup\" & RichListView1.FocusedItem.Tag, sBackups(x), "ERP")
      sLocation = Mid$(sKeyDetails(0), InStr(sKeyDetails(0), ":") + 2)
      sRegNameKey = Mid$(sKeyDetails(1), InStr(sKeyDetails(1), ":") + 2)
      sAdditionalInfo = Mid$(sKeyDetails(2), InStr(sKeyDetails(2), ":") + 2)
      sCategory = Mid$(sKeyDetails(3), InStr(sKeyDetails(3), ":") + 2)
      ' In .reg terms an empty value name is the key's default value, so "(Default)" maps to "".
      If sRegNameKey = "(Default)" Then sRegNameKey = ""
      Select Case sCategory
        Case "AddRemoveProgramEntries", "FileTypesReferences", "ApplicationPaths"
          ' For these categories the stored data is already .reg text and is copied as it is.
          sRegText = sRegText & sAdditionalInfo & vbCrLf
          GoTo NextLine
        Case "RecentlyUsedShortcuts"
          ' The shortcut path is the location joined with the value name, and the stored data is
          ' passed as both of the next two arguments.
          Call mod_recoverycenter.BuildShortcut(sLocation & "\" & sRegNameKey, sAdditionalInfo, sAdditionalInfo, "")
        Case Else
          Try
            Dim num As Long
            ' Numeric text such as "1" converts and is written as DWORD 1. Text that will not
            ' convert, such as a path, throws, and the catch writes it as a string value.
            num = sAdditionalInfo
            My.Computer.Registry.SetValue(sLocation, sRegNameKey, num, RegistryValueKind.DWord)
          Catch Num_ex As Exception
            Dim str As String
            str = sAdditionalInfo
            My.Computer.Registry.SetValue(sLocation, sRegNameKey, str, RegistryValueKind.String)
          End Try
      End Select
NextLine:
    Next
    If sRegText = "REGEDIT4" & vbCrLf Then GoTo restore_complete
    ' RndNum supplies part of the file name so a new temp file goes in the application folder for
    ' each restore. The file is written as Unicode.
    Dim sRegFile As String = DDX.Common.AppPath & "\temp" & DDX.Common.RndNum & ".reg"
    My.Computer.FileSystem.WriteAllText(sRegFile, sRegText, False, System.Text.Encoding.Unicode)
    Application.DoEvents()
    If DDX.Common.FileExists(sRegFile) = True Then
      Try
        ' The path goes on the command line unquoted. When regedit cannot be started, the user is
        ' told so instead of the completion dialog.
        Shell(DDX.Common.GetWinDir & "\regedit.exe /S " & GetShortPath(sRegFile), vbHide, True)
      Catch ex As Exception
        ddxMsg.DisplayLocal("The registry entries could not be imported:  " & ex.Message, "Recovery Failed", ddxMsg.DDXButtons.OK, DDX.Common.GetFileImage("res_32x32_critical"), MessageBoxDefaultButton.Button1, "OK", "OK", "OK")
        Exit Sub
      Finally
        System.Windows.Forms.Application.DoEvents()
      End Try
    End If
restore_complete:
    ' The Yes button is labelled Done and the No button Restart Now. Choosing Restart Now runs
    ' shutdown -r -t 05, which restarts the machine after five seconds.
    Select Case ddxMsg.DisplayLocal("All changes have been successfully recovered.  You may need to restart your machine for all changes to take effect.", _
                                    "Recovery was Successful", ddxMsg.DDXButtons.YesNo, DDX.Common.GetFileImage("res_32x32_check"), MessageBoxDefaultButton.Button1, "Done", "Restart Now", "OK")
      Case DialogResult.Yes : Exit Sub
      Case DialogResult.No : System.Diagnostics.Process.Start("shutdown", "-r -t 05")
    End Select
  End Sub
  Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    RestoreSelected()
  End Sub
  Private Sub NavBarItem1_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
    RestoreSelected()
  End Sub
  Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
    RestoreSelected()
  End Sub
  Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
    ViewBackupDetails()
  End Sub
  Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
    DeleteBackup()
  End Sub
  Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
    CreateRestorePoint()
  End Sub
  ''' <summary>
  ''' Drops TopMost so the restore tool is not hidden behind this form. It prefers rstrui.exe in
  ''' System32\restore and otherwise uses the copy in System32. Shell does not wait here, so TopMost
  ''' is restored at once, and launch errors are swallowed.
  ''' </summary>
  Private Sub LaunchRestoreTool()
    Try
      Me.TopMost = 0
      If My.Computer.FileSystem.FileExists(DDX.Common.GetWinDir & "\System32\restore\rstrui.exe") Then
        Shell(DDX.Common.GetWinDir & "\System32\restore\rstrui.exe", vbNormalFocus)
      Else
        Shell(DDX.Common.GetWinDir & "\System32\rstrui.exe", vbNormalFocus)
      End If
      Me.TopMost = reg.RegIntegerRead("Main", "AlwaysonTop", 0)
    Catch ex As Exception
    End Try
  End Sub
  Private Sub BarButtonItem15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
    LaunchRestoreTool()
  End Sub
  Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    RestoreSelected()
  End Sub
  Private Sub BarButtonItem25_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
    ' These handlers start outside tools through Execute, passing "RunAs" as its second argument.
    DDX.Registry.Execute(DDX.Declares.Executable.msinfo32, "RunAs")
  End Sub
  Private Sub BarButtonItem18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.jalnemex, "RunAs")
  End Sub
  Private Sub BarButtonItem21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.msconfig, "RunAs")
  End Sub
  Private Sub BarButtonItem20_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.regrepair, "RunAs")
  End Sub
  Private Sub BarButtonItem22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.regdefrag, "RunAs")
  End Sub
  Private Sub BarButtonItem23_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.regedit, "RunAs")
  End Sub
  Private Sub BarButtonItem24_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
    DDX.Registry.Execute(DDX.Declares.Executable.cleanmgr, "RunAs")
  End Sub
#End Region
#Region "Support & Update Items"
  Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
    frm_about.DisplayAbout(New frm_about)
  End Sub
  Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
    DDX.Common.BrowseTo(DDX.Common.Domain("support"), "", True)
  End Sub
  Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    DDX.Common.BrowseTo(DDX.Common.Domain(""), "", True)
  End Sub
  Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
    ' When the updater returns Yes, End stops the process at once, so FormClosing does not run and
    ' the window settings are not saved.
    If checkupdates.DisplayUpdater(reg.RegStringRead("Main", "Skin", "iMaginary")) = BradeLor.checkupdates.KillApp.Yes Then
      End
    End If
  End Sub
  Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    DDX.Common.LaunchHelpfile()
  End Sub
#End Region
  ''' <summary>
  ''' SelectItem does not use the index passed to it. The call only enables the restore link once a
  ''' backup is selected.
  ''' </summary>
  Private Sub RichListView1_AfterSelect(ByVal sender As Object, ByVal e As LidorSystems.IntegralUI.ObjectEventArgs) Handles RichListView1.AfterSelect
    SelectItem(RichListView1.SelectedItem.Index)
  End Sub
End Class
#End Region
