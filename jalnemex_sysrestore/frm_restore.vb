' Lists the machine's System Restore points that carry this program's description prefix, creates
' new ones, and rolls the system back to a chosen one, all through WMI in the root\default
' namespace. RefreshBackups fills the list on load and after every creation. Each row keeps the
' restore point's sequence number in its Tag, which the restore button later hands back to WMI.
' The restore point's name and time are both packed into its description string, so the format
' written in LinkLabel1_LinkClicked has to match what RefreshBackups parses. The menu handlers
' launch sibling tools, web pages, help or the about box.
Imports BradeLor

Public Class frm_restore

    Public Sub New()
        ' Skinning is switched on before InitializeComponent so that the form is created with
        ' skinned borders.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()
    End Sub

#Region "valdetia 7.0 menu"
    Private Sub frm_restore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MyBase.Icon = My.Resources.rest
        ' The list is filled once here and rebuilt by the same call after a restore point is
        ' added.
        Call RefreshBackups()

    End Sub
    Private Sub RefreshBackups()
        ' Any COM or parsing failure skips only the failing statement, so an unreachable WMI
        ' service leaves an empty list and a count of 0 rather than raising an error.
        On Error Resume Next

        Me.ListView1.Items.Clear()

        Dim objWMIService As Object
        Dim objItems As Object

        objWMIService = GetObject("winmgmts:\\.\root\default")
        ' Each object returned is one restore point, exposing its Description and SequenceNumber
        ' properties.
        objItems = objWMIService.InstancesOf("systemrestore")

        Dim strDescription As String, strTime As String

        Dim mListitem As ComponentOwl.BetterListView.BetterListViewItem

        ' loop entries in the Restore Point database
        Dim o
        Dim counter As Integer
        counter = 0
        ' The counter counts only the entries that pass the prefix test, so other restore points
        ' on the machine are neither listed nor counted.
        For Each o In objItems

            strDescription = o.Description

            ' A non-zero position means the prefix occurs somewhere in the description, compared
            ' case-sensitively.
            If InStr(strDescription, "XP Repair Pro 6 -", 0) Then


                mListitem = New ComponentOwl.BetterListView.BetterListViewItem
                ' The list is expected to have at least one group defined in the designer.
                mListitem.Group = ListView1.Groups(0)
                ' Takes everything before the first " @". For "A @ B", " @" is at position 2, so
                ' Left takes 1 character and gives "A".
                mListitem.Text = Strings.Left(strDescription, InStr(strDescription, " @") - 1)

                counter = counter + 1

                ' Takes everything after the last "@ ". For "A @ B", "@ " is at position 3, so Mid
                ' starts at 5 and gives "B". If a title itself contains " @", the name is cut at
                ' that first occurrence.
                strTime = Mid(strDescription, InStrRev(strDescription, "@ ", -1, CompareMethod.Binary) + 2)

                ' The sequence number identifies the point to the Restore call in
                ' SimpleButton2_Click.
                mListitem.Tag = o.sequencenumber
                mListitem.ImageIndex = 0
                mListitem.SubItems.Add(strTime)
                ListView1.Items.Add(mListitem)
            End If


        Next
        ' Reflects only the matching points found by this refresh.
        BarStaticItem2.Caption = counter & " Backups Discovered"

    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Application.Exit()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        'this is a critical point in the form!

        'get the backup point that we want to restore to
        Dim restoreTo As ComponentOwl.BetterListView.BetterListViewItem
        Try
            ' Indexing an empty selection throws, and that exception is the signal that nothing
            ' was chosen.
            restoreTo = ListView1.SelectedItems(0)
        Catch ex As Exception
            MsgBox("You must choose which backup you want to restore before you can continue.", MsgBoxStyle.Critical, "Nothing Selected")
            Exit Sub
        End Try

        ' SubItems(1) is the time text added during RefreshBackups, shown beside the name so the
        ' user can confirm the target.
        Dim confirmRestore As MsgBoxResult = _
            MsgBox("The Recovery Wizard will now undo all changes made to your system since the backup was created.  This will not affect your files." & vbNewLine & vbNewLine & _
                   "Backup Point:  " & restoreTo.Text & vbNewLine & _
                   "Backup Date:   " & restoreTo.SubItems(1).Text & vbNewLine & vbNewLine & _
                   "You will have to restart your computer for this operation.  Continue?", _
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                   "Continue Recovery?")

        If confirmRestore = MsgBoxResult.Yes Then
            Dim mReturn As Object
            Dim objRestore As Object
            Try
                'First we need to connect to WMI

                objRestore = GetObject("winmgmts:\\.\root\Default:SystemRestore")

                ' Asks the SystemRestore class to roll back to the point whose sequence number was
                ' stored in the row's Tag. A result of 0 means the restore was scheduled.
                mReturn = objRestore.Restore(restoreTo.Tag)
                ' A result other than 0 is the service's error code: nothing was restored, so the
                ' machine is not restarted.
                If mReturn <> 0 Then
                    MsgBox("The backup could not be restored (error " & mReturn & ").  No changes have been made to your system.", MsgBoxStyle.Critical, "Recovery Failed")
                    Exit Sub
                End If

                MsgBox("The changes have been applied.  Your computer will now restart to finish making these changes." & vbNewLine & vbNewLine & _
                       "Save any open files and click OK to restart your computer.", MsgBoxStyle.Exclamation, "Restart to Complete")
                ' The restart is delayed 15 seconds, which gives the user a short window after
                ' clicking OK.
                Process.Start("shutdown.exe", "-r -t 15")
            Catch ex As Exception
                ' Catches failures such as WMI being unavailable; nothing restarts in that case.
                MsgBox("The recovery could not be completed:  " & ex.Message, MsgBoxStyle.Critical, "Recovery Failed")
            End Try
        Else
            MsgBox("No changes have been made to your system.", MsgBoxStyle.Exclamation, "Recovery Cancelled.")
        End If

    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Uses the dialog's default instance, so txt_title still holds the entered text after
        ' ShowDialog returns.
        Dim mDialog As DialogResult = frm_add.ShowDialog()
        If mDialog = Global.System.Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            ' Builds the description as prefix, title, " @ ", then the current date and time.
            ' RefreshBackups relies on exactly this layout to split it into name and time.
            VALDETIA.Functions.CreateRestorePoint("XP Repair Pro 6 - " & frm_add.txt_title.Text & " @ " & Now, True)
            ' The list is rebuilt so the new point appears; the wait cursor covers both the
            ' creation and the refresh.
            RefreshBackups()
            Cursor = Cursors.Arrow
        Else
            MsgBox("No backup point was created.", MsgBoxStyle.Exclamation, "No Backup Created")
        End If


    End Sub

    ''' <summary>
    ''' Ends the whole application, the same way SimpleButton1 does.
    ''' </summary>
    Private Sub bar_main_file_exit_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_file_exit.ItemClick
        Application.Exit()
    End Sub

    Private Sub bar_main_file_layerspy_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_file_layerspy.ItemClick
        VALDETIA.Functions.Browse("http://www.monitor-tool.example?refer=jalnemex6_recovery", "")
    End Sub

    Private Sub bar_main_file_registration_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_file_registration.ItemClick
        ShowAbout()
    End Sub
    ''' <summary>
    ''' Shared by the registration, register and about menu items.
    ''' </summary>
    Private Sub ShowAbout()
        Dim fmrAbout As New BradeLor.frm_about

        ' The dialog centers on this form only when it is in the normal window state; when
        ' minimized or maximized it centers on the screen.
        If Me.WindowState = FormWindowState.Minimized Then
            fmrAbout.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            fmrAbout.StartPosition = FormStartPosition.CenterParent
        Else
            fmrAbout.StartPosition = FormStartPosition.CenterScreen
        End If

        fmrAbout.ShowDialog()
    End Sub
    Private Sub bar_main_help_help_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_help.ItemClick
        VALDETIA.Common.LaunchHelpfile()
    End Sub

    Private Sub bar_main_help_purchase_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_purchase.ItemClick
        ' Each web link appends a query tag to the base address returned by Domain.
        VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & "order.html?jalnemex6_recovery_menu", "")
    End Sub

    ''' <summary>
    ''' Also wired to BarButtonItem2, so both items open the home page.
    ''' </summary>
    Private Sub bar_main_help_homepage_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_homepage.ItemClick, BarButtonItem2.ItemClick
        VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & "?jalnemex6_recovery_menu", "")
    End Sub

    Private Sub bar_main_help_onlinesupport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_onlinesupport.ItemClick
        VALDETIA.Functions.Browse(VALDETIA.Functions.Domain("") & "support.html?jalnemex6_recovery_menu", "")
    End Sub

    Private Sub bar_main_help_register_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_register.ItemClick
        ShowAbout()
    End Sub

    Private Sub bar_main_help_about_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_help_about.ItemClick
        ShowAbout()
    End Sub

    Private Sub bar_main_tools_controlcenter_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_controlcenter.ItemClick
        ' Each tools-menu item starts a separate executable chosen by an Executable value, with
        ' empty arguments.
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_Main, "")
    End Sub

    Private Sub bar_main_tools_oneclick_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_oneclick.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_OneClick, "")
    End Sub

    Private Sub bar_main_tools_memoryoptimize_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_memoryoptimize.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_SystemRepair, "")
    End Sub

    Private Sub bar_main_tools_regoptimizer_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_regoptimizer.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_RegOptimize, "")
    End Sub

    Private Sub bar_main_tools_diskdefrag_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_diskdefrag.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_DiskDefrag, "")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_StartupMthd, "")
    End Sub

    Private Sub bar_main_tools_internetoptimize_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bar_main_tools_internetoptimize.ItemClick
        VALDETIA.Functions.Execute(VALDETIA.Declares.Executable.JALNEMEX6_RegEdit, "")
    End Sub

    ''' <summary>
    ''' Opens the same help file as the Help menu item.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        VALDETIA.Common.LaunchHelpfile()
    End Sub

#End Region
End Class
