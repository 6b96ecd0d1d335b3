' Runs a wizard form where the user checks scan categories in a list, starts a scan, and then
' repairs the findings after backing them up to the registry. Findings live in shared lists
' (Category_Keys, Category_Values, Category_Data, Category_Category) that line up by index.
' RepairErrors copies them into a timestamped backup key and then hands off to CleanErrors, which
' deletes the matching keys, values or files and resets the form. btn_next picks its action from
' its current caption. Window placement is read from the RegistryRepair settings on load and
' written back on closing, and ignored entries are loaded into their own lists at load.
Imports jalnemex5_regrepair.mod_regrepair_arrays
Imports jalnemex5_regrepair.mod_regrepair
Imports BradeLor
Imports CrackSoft.RegExplore.Registry
Partial Public Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ExporttoFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents linklabel_export As System.Windows.Forms.LinkLabel
    Friend WithEvents LoadingGif As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Raised by the cancel button, by Stop and on closing so a running scan can halt. CleanErrors
    ''' clears it again.
    ''' </summary>
    Public StopScanning As Boolean
    Public RefreshGif As Integer
    ''' <summary>
    ''' When True, RepairErrors skips its confirmation prompt and ends the application once cleaning
    ''' is done.
    ''' </summary>
    Public OneClick As Boolean

    Public Sub New()
        MyBase.New()
        ' Skins are enabled before InitializeComponent so they also apply to the form's own frame.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Acts as a "check all" button. Any toggle checks every row, and the final assignment forces
    ''' the edit back to checked. If the user had just cleared it, that assignment raises this
    ''' handler once more and the rows are checked again.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        ' Suspending layout batches the row updates into a single redraw.
        RichListView1.SuspendLayout()
        For i As Integer = 0 To RichListView1.Items.Count - 1
            RichListView1.Items(i).Checked = True
        Next
        RichListView1.ResumeLayout()
        RichListView1.Focus()
        CheckEdit1.Focus()
        CheckEdit1.Checked = True

    End Sub

    ''' <summary>
    ''' The "clear all" mirror of CheckEdit1: every row is unchecked and the edit is forced back to
    ''' unchecked.
    ''' </summary>
    Private Sub CheckEdit2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit2.CheckedChanged
        For i As Integer = 0 To RichListView1.Items.Count - 1
            RichListView1.Items(i).Checked = False
        Next
        RichListView1.Focus()
        CheckEdit2.Focus()
        CheckEdit2.Checked = False
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        StopScanning = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Preferences are read again on every activation, so a changed always-on-top or skin setting
    ''' applies the next time the form gains focus.
    ''' </summary>
    Private Sub frm_scanner_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' make form a topmost if user prefs indicate so
        Me.TopMost = (ddx.Registry.regintegerread("Main", "AlwaysonTop", 0) <> 0)

        ' "iMaginary" is the skin used when no skin name is stored.
        Me.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(ddx.Registry.regstringread("Main", "Skin", "iMaginary"))

    End Sub
    ''' <summary>
    ''' The first load (firstloadsize not yet 1) only centres the form and sets the flag, so saved
    ''' size and position take effect from the second load onward.
    ''' </summary>
    Private Sub RestoreWindowPlacement()
        If ddx.Registry.regintegerread("RegistryRepair", "firstloadsize", 0) = 1 Then
            ' set size/location of form
            Me.Width = ddx.Registry.regintegerread("RegistryRepair", "width", Me.Width)
            Me.Height = ddx.Registry.regintegerread("RegistryRepair", "height", Me.Height)
            ' This holds the integer of FormWindowState (0 Normal, 2 Maximized). FormClosing only
            ' ever saves 0 or the maximized value.
            Me.windowstate = ddx.Registry.regintegerread("RegistryRepair", "state", 0)

            ' A saved x of 0 is treated as "no saved position", and the form is centred instead.
            If ddx.Registry.regintegerread("RegistryRepair", "x", 0) = 0 Then
                Me.StartPosition = FormStartPosition.CenterScreen
                Me.Left = Me.Left + Me.Width / 2 - Me.Width / 2
                Me.Top = Me.Top + Me.Height / 2 - Me.Height / 2
            Else
                Me.Left = ddx.Registry.regintegerread("RegistryRepair", "x", 0)
                Me.Top = ddx.Registry.regintegerread("RegistryRepair", "y", 0)
            End If
        Else
            Me.StartPosition = FormStartPosition.CenterScreen
            ddx.Registry.regintegerwrite("RegistryRepair", "firstloadsize", 1)
        End If

        Me.TopMost = (ddx.Registry.regintegerread("Main", "AlwaysonTop", 0) <> 0)

    End Sub
    ''' <summary>
    ''' Hides the tray icon, halts any scan, drops the findings, then saves placement for
    ''' RestoreWindowPlacement.
    ''' </summary>
    Private Sub frm_scanner_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        NotifyIcon1.Visible = False
        StopScanning = True
        ClearErrorArrays()
        Dim state As Integer
        ' The form is put back to Normal before its bounds are read, so the saved width, height,
        ' left and top are the normal bounds. A minimized form is saved as state 0 so it reopens
        ' normal.
        Select Case Me.WindowState
            Case FormWindowState.Maximized
                state = Me.WindowState
                Me.WindowState = FormWindowState.Normal
            Case FormWindowState.Minimized
                Me.Visible = True
                state = 0
                Me.WindowState = FormWindowState.Normal
            Case FormWindowState.Normal
                state = 0
        End Select
        ' DoEvents lets the state change take effect before the bounds are read.
        Application.DoEvents()
        ddx.Registry.regintegerwrite("RegistryRepair", "state", state)
        ddx.Registry.regintegerwrite("RegistryRepair", "height", Me.Height)
        ddx.Registry.regintegerwrite("RegistryRepair", "width", Me.Width)
        ddx.Registry.regintegerwrite("RegistryRepair", "x", Me.Left)
        ddx.Registry.regintegerwrite("RegistryRepair", "y", Me.Top)
    End Sub
    ''' <summary>
    ''' Return the next category index to scan
    ''' </summary>
    Private Function DetermineNextScanCategory(ByVal Category As Integer) As Integer
        For i As Integer = 0 To RichListView1.Items.Count - 1
        Next
    End Function
    Public Sub StartScanningCategories()
    End Sub
    ''' <summary>
    ''' The caption chooses the action: "Begin Scan" starts a scan, "Stop" raises the stop flag, and
    ''' "Fix Errors" repairs.
    ''' </summary>
    Private Sub btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_next.Click
        Select Case btn_next.Text
            Case "Begin Scan"
                If CountCheckedItems(True, RichListView1) < 1 Then
                    ddxMsg.DisplayLocal("You must check at least one category to scan.", "Please Select a Category", ddxMsg.DDXButtons.OK, ddx.Common.getfileimage("res_32x32_critical"), MessageBoxDefaultButton.Button2, "OK", "OK", "OK")
                Else
                    ' Checkboxes are hidden during the scan so the selection cannot change
                    ' mid-scan. CleanErrors restores them.
                    RichListView1.CheckBoxes = False

                    ' clear the error arrays
                    ClearErrorArrays()

                    ' set current scanned category index
                    ActiveCategory = 0

                    ' enable timers
                    Timer_GUIUpdater.Enabled = True
                    Gif_LoadTimer.Enabled = True
                    ScanningRegistry = True

                    ' disable check boxes and buttons
                    CheckEdit1.Enabled = False
                    CheckEdit2.Enabled = False

                    ' update labels
                    BarStaticItem1.Caption = "Please Wait..."
                    BarStaticItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Always

                    ' display to the user we are starting a scan
                    RichListView1.Columns.Item(2).Visible = False
                    RichListView1.Columns.Item(1).Visible = True

                    RichListView1.Items.Item(0).SubItems.Item(1).Visible = True
                    RichListView1.Items.Item(0).SubItems.Item(1).Value = 0

                    btn_next.Text = "Stop"

                    ' ActiveCategory was just reset to 0, so scanning begins with the first
                    ' category.
                    ScanActiveCategory(ActiveCategory)
                End If
            ' Stop only raises the flag and hides the export link. The caption is left unchanged
            ' here.
            Case "Stop"
                StopScanning = True
                linklabel_export.Visible = False
            ' Repair runs for either a free or a full registration. Without one, the user is only
            ' offered the registration page.
            Case "Fix Errors"
                If register.isREGISTEREDFree() Then
                    RepairErrors()
                ElseIf register.isREGISTEREDFull() Then
                    RepairErrors()
                Else
                    Dim Response As MsgBoxResult

                    Response = MsgBox("You must register XP Repair Pro to repair errors on your system.  Would you like to load the registration page to learn more?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Registration Required")
                    If Response = MsgBoxResult.Yes Then
                        ddx.common.browseto(ddx.common.domain("register"), "", True)
                    End If
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Confirms unless OneClick is set, records a backup index entry, writes each finding under a
    ''' timestamped backup key, and only then calls CleanErrors to delete them.
    ''' </summary>
    Public Sub RepairErrors()
        If OneClick = False Then
            ' The count comes from ScanCategory(0).TotalErrors and is lower-cased. The second
            ' button is the default, and answering No leaves everything untouched.
            Dim Response As DialogResult = ddxMsg.DisplayLocal(LCase$(FormatErrorCount(ScanCategory(0).TotalErrors, DDX.Declares.AppendErrorString.Errors)) & " are selected to be repaired." & vbCrLf & vbCrLf & "  Would you like to repair these errors now?", "Continue?", ddxMsg.DDXButtons.YesNo, ddx.common.getfileimage("res_32x32_deepclean.png"), MessageBoxDefaultButton.Button2, "Repair Errors", "Cancel", "OK")
            If Response = DialogResult.No Then Exit Sub
        End If


        Application.DoEvents()

        ' The Unix timestamp names the backup subkey. A repair at timestamp 1000 writes to
        ' ...RegistryRepair\Backup\1000.
        Dim TimeString As String = CStr(ddx.common.UNIX_Timestamp(Now))
        ' The True form of the prefix goes to My.Computer.Registry.SetValue, which needs a full
        ' path starting with the hive name. The False form goes to calls that take the CurrentUser
        ' root separately.
        Dim Backupkey As String = ddx.common.SevenFixRegistry(True) & "RegistryRepair\Backup\" & TimeString
        Dim Backupkey2 As String = ddx.common.SevenFixRegistry(False) & "RegistryRepair\Backup\"
        Dim DestinationKey(3) As String
        Dim i As Integer
        Dim lResults() As String
        DestinationKey(0) = ""
        DestinationKey(1) = ""
        DestinationKey(2) = ""
        DestinationKey(3) = ""

        ' Indexes backups by count. If the Backup key already holds 3 values, this timestamp is
        ' stored as "Backup3". If getallvalues returns False, no index entry is written.
        If ddx.registry.getallvalues(Microsoft.Win32.Registry.CurrentUser, Backupkey2, lResults) = True Then
            My.Computer.registry.SetValue(ddx.Common.SevenFixRegistry(True) & "RegistryRepair\Backup\", "Backup" & CStr(lResults.Length), TimeString)
        End If

        ' Display the progress GUI.
        repairing.MarqueeProgressBarControl1.Properties.Stopped = False
        ' Centres the progress window over this form.
        repairing.Left = Me.Left + Me.Width / 2 - repairing.Width / 2
        repairing.Top = Me.Top + Me.Height / 2 - repairing.Height / 2
        repairing.Show()

        ' Finding i becomes a multi-string value named i, holding four tab-labelled lines: key,
        ' value, data and category name. This needs the four lists to be the same length and
        ' aligned by index.
        For i = 0 To Category_Keys.Count - 1
            DestinationKey.SetValue("Key:" & vbTab & Category_Keys.Item(i), 0)
            DestinationKey.SetValue("Value:" & vbTab & Category_Values.Item(i), 1)
            Dim m_data As String = "Data:" & vbTab & Category_Data.Item(i)

            DestinationKey.SetValue(m_data, 2)
            DestinationKey.SetValue("Category:" & vbTab & ReturnCategoryStringFromIndex(Category_Category.Item(i)), 3)
            ' A copy, as Mono's registry keeps the array it is given rather than its contents.
            My.Computer.registry.SetValue(Backupkey, i, DestinationKey.Clone(), Microsoft.Win32.RegistryValueKind.MultiString)
        Next
        ' Deletion starts only after every finding has been written to the backup.
        CleanErrors()


        repairing.MarqueeProgressBarControl1.Properties.Stopped = True
        repairing.Hide()

        ' In one-click mode, End terminates the application here, so the tray balloon is never
        ' shown.
        If OneClick = True Then
            End
        End If

        Me.NotifyIcon1.Icon = ddx.Common.ReturnIcon(ddx.Common.getfileimage("res_16x16_regedit.png"))


        Me.NotifyIcon1.Visible = True
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info

        Me.NotifyIcon1.BalloonTipTitle = "Registry Repair Complete"
        Me.NotifyIcon1.BalloonTipText = "The repair operation has completed successfully." & vbCrLf & vbCrLf & "You must restart your computer in order for the changes to take effect.  Click here to restart your machine now."
        Me.NotifyIcon1.ShowBalloonTip(1500000)
    End Sub
    ''' <summary>
    ''' Chooses an action by category number. Categories 1, 4 and 7 delete the whole key, 3 deletes
    ''' a file, 10 deletes the value only under a full registration, and any other category deletes
    ''' the value. Afterwards the form is reset to its pre-scan state.
    ''' </summary>
    Private Sub CleanErrors()
        Dim Done As Boolean = True
        Dim KeyData As String
        For i As Integer = 0 To Category_Keys.Count - 1
            Dim DeleteKeyOnly As Boolean = False
            Dim DeleteValue As Boolean = False
            Dim DeleteFile As Boolean = False
            Select Case Category_Category.Item(i)

                Case 1, 4, 7
                    DeleteKeyOnly = True
                Case 3
                    DeleteFile = True

                ' Without a full registration, either answer to the prompt exits the loop. That
                ' entry and all later ones stay in place, yet the reset and success message below
                ' still run.
                Case 10
                    If register.isREGISTEREDFull() Then
                        DeleteValue = True
                    Else
                        Dim Response As MsgBoxResult
                        Response = MsgBox("You must register the Pro edition in order to repair errors in the Deep Registry Analysis category.  Would you like to load the registration page to learn more?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Pro Edition Required")
                        If Response = MsgBoxResult.Yes Then
                            ddx.common.browseto(ddx.common.domain("register"), "", True)
                            Exit For
                        Else
                            Exit For
                        End If
                    End If
                Case Else
                    DeleteValue = True
            End Select

            If DeleteKeyOnly = True Then
                ' WE ARE DELETING A KEY ONLY
                DeleteKeyOnly = DeleteKeyOnly
                Dim keyrooto As String
                ' The key is split at its first backslash. "HKEY_CURRENT_USER\Software\X" gives
                ' root "HKEY_CURRENT_USER" and name "Software\X". With no backslash, InStr gives
                ' 0, so Mid starts at 1 and the name is the whole string.
                If InStr(Category_Keys(i), "\") <> 0 Then
                    keyrooto = Microsoft.VisualBasic.Left$(Category_Keys(i), InStr(Category_Keys(i), "\") - 1)
                Else
                    keyrooto = Category_Keys(i)
                End If
                Dim keyname As String = Mid$(Category_Keys(i), InStr(Category_Keys(i), "\") + 1)
                ddx.Registry.deletekey(ddx.Registry.convertHive(keyrooto), keyname)
            ElseIf DeleteValue = True Then
                ' WE ARE DELETING A KEYS VALUE/DATA PAIR
                Dim keyroot As String
                Dim keyname As String
                KeyData = Category_Data(i)
                If InStr(Category_Keys(i), "\") <> 0 Then
                    keyroot = Microsoft.VisualBasic.Left$(Category_Keys(i), InStr(Category_Keys(i), "\") - 1)
                Else
                    keyroot = Category_Keys(i)
                End If
                ' (Default) are not the same, so dont try to remove (Default)
                If Category_Values(i) = "(Default)" Then
                    KeyData = ""
                Else
                    KeyData = Category_Values.Item(i)
                End If

                keyname = Mid$(Category_Keys(i), InStr(Category_Keys(i), "\") + 1)
                Try
                    ' If the first delete returns False or throws, RegUtility.DeleteValue is tried
                    ' with the joined "root\name" path.
                    Select Case ddx.Registry.deletevalue(ddx.Registry.convertHive(keyroot), keyname, KeyData)
                        Case False
                            RegUtility.DeleteValue(keyroot & "\" & keyname, KeyData)
                        Case Done
                    End Select
                Catch ex As Exception
                    RegUtility.DeleteValue(keyroot & "\" & keyname, KeyData)

                End Try

            ElseIf DeleteFile = True Then
                ' WE ARE DELETING A FILE
                DeleteKeyOnly = DeleteKeyOnly
                Try
                    ' The file path is the key text plus "\" plus the value text. Failures are
                    ' swallowed so one missing file does not stop the loop.
                    Kill(Category_Keys.Item(i) & "\" & Category_Values.Item(i))
                Catch ex As Exception
                End Try
            End If
        Next i

        ' Timers, checkboxes, edits, columns and the button caption go back to their pre-scan
        ' settings, and the findings are cleared.
        BarStaticItem1.Caption = "Repair Operation Completed."
        ActiveCategory = 0
        Timer_GUIUpdater.Enabled = False
        Gif_LoadTimer.Enabled = False


        LoadingGif.ContentImage = Nothing

        ScanningRegistry = False

        RichListView1.CheckBoxes = True
        StopScanning = False
        ClearErrorArrays()
        CheckEdit1.Enabled = True
        CheckEdit2.Enabled = True

        linklabel_export.Visible = False
        btn_next.Text = "Begin Scan"
        btn_next.Enabled = True
        RichListView1.Columns.Item(2).Visible = False
        RichListView1.Columns.Item(1).Visible = True

        ddxMsg.DisplayLocal("The repair operation has completed successfully." & vbNewLine, "Repair Successful", ddxMsg.DDXButtons.OK, ddx.common.getfileimage("res_32x32_check.png"), MessageBoxDefaultButton.Button1, "OK", "OK", "OK")

    End Sub
    ''' <summary>
    ''' Loads the categories and adjusts the title and upgrade links by registration. Then it hides
    ''' the progress cells, restores placement and skin, rebuilds the ignored lists from the
    ''' registry and handles /oneclick.
    ''' </summary>
    Private Sub frm_scanner_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadCategories()
        ' For either registration the upgrade links and pictures are hidden and the title names
        ' the edition. Unregistered, they stay visible.
        If register.isREGISTEREDFree() Then
            LinkLabel8.Visible = False
            LinkLabel9.Visible = False
            PictureBox9.Visible = False
            PictureBox10.Visible = False
            Me.Text = "System Maintenance and Repair Wizard  -  XP Repair Pro  -  Free Edition License"
        ElseIf register.isREGISTEREDFull() Then
            LinkLabel8.Visible = False
            LinkLabel9.Visible = False
            PictureBox9.Visible = False
            PictureBox10.Visible = False
            Me.Text = "System Maintenance and Repair Wizard  -  XP Repair Pro"
        End If
        RefreshGif = 0

        Dim CommandLineArgs As String()

        CommandLineArgs = Environment.GetCommandLineArgs()

        For i As Integer = 0 To RichListView1.Items.Count - 1
            RichListView1.Items.Item(i).SubItems.Item(1).Visible = False
        Next

        RestoreWindowPlacement()
        Me.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(ddx.Registry.regstringread("Main", "Skin", "iMaginary"))

        ClearIgnoredArrays()

        ' Reads categories 1 to 11. Each has an Ignored subkey named by its short name, and every
        ' subkey under it is one ignored entry, named by its hash.
        For I As Integer = 1 To 11
            Dim IgnoredTempKey As String = ddx.common.SevenFixRegistry(False) & "RegistryRepair\Ignored\" & ScanCategory(I).CategoryShortName
            Dim Info() As String = ddx.Registry.GetAllKeys(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey)
            ' GetAllKeys returns Nothing when there is nothing to read, and the label skips to the
            ' next category.
            If Info Is Nothing Then GoTo NextIgnoredLoop
            For Idex As Integer = 0 To Info.GetUpperBound(0)
                ' Each entry adds exactly one item to each of the eight Ignored lists, so they
                ' stay index-aligned. The category list takes the entry's "Location" value.
                Category_Ignored_Data.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Data", False))
                Category_Ignored_Values.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Value", False))
                Category_Ignored_Keys.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Key", False))
                Category_Ignored_Description.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Description", False))
                Category_Ignored_Threat.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Threat", False))
                Category_Ignored_Status.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Status", False))
                Category_Ignored_Hash.Add(Info.GetValue(Idex).ToString)

                Category_Ignored_Category.Add(ddx.Registry.GetSettingString(Microsoft.Win32.Registry.CurrentUser, IgnoredTempKey & "\" & Info.GetValue(Idex).ToString, "Location", False))


            Next

NextIgnoredLoop:
        Next

        Try
            ' "/oneclick" clicks btn_next as a user would, which takes the Begin Scan path while
            ' that is still the caption, and then minimizes the form. Exceptions are swallowed so
            ' load still completes.
            For Each a As String In Environment.GetCommandLineArgs()
                Select Case a
                    Case "/oneclick"
                        btn_next.PerformClick()
                        Me.WindowState = FormWindowState.Minimized
                End Select
            Next a
        Catch ex As Exception

        End Try

    End Sub



End Class
