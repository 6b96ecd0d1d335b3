Imports DevExpress.XtraEditors

Partial Public Class MainForm
    Inherits XtraForm

    Public Ini As New IniFile

#Region "Declarations"

    Dim Scheduler_Started As Boolean
    Dim GPPS_SQLPS_Started As Boolean
    Dim GPPS_SQLES_Started As Boolean
    Dim GPPS_QB_Started As Boolean
    Dim exit_manual As Boolean
#End Region


    ' Application.Exit raises FormClosing (under Mono not FormClosed); an icon left showing a balloon
    ' fails the exit there.
    Private Sub BalloonFormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        TrayIcon.Visible = False  'Hide
    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = AppImages.InfoIcon
        TrayIcon.Icon = Me.Icon

        ' Hidden once the window has shown (a Hide during Load is undone by the Show that follows).
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))

        ' Must run before the ReadSetting calls below, which read through the same Ini.
        Ini.Load(BradeLor.VALDETIA.Functions.AppPath() & UiText.USM, False)


        ' A flag is only set when the stored value equals 1. Any other value, or a missing key,
        ' leaves it False.
        If ReadSetting(UiText.KiTSM, UiText.KiTSMRunStatus) = 1 Then Scheduler_Started = True
        If ReadSetting(UiText.PSQ, UiText.PSQRunStatus) = 1 Then GPPS_SQLPS_Started = True
        If ReadSetting(UiText.ESQ, UiText.ESQRunStatus) = 1 Then GPPS_SQLES_Started = True
        If ReadSetting(UiText.QB, UiText.QBRunStatus) = 1 Then GPPS_QB_Started = True

        If Scheduler_Started = False Then TrayIcon.ShowBalloonTip(2500, UiText.Scheduler_Title, UiText.Scheduler_Body, ToolTipIcon.Info)


    End Sub

    Private Sub tsi_about_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutItem.Click
        tsi_about_Clicked()
    End Sub

    Private Sub tsi_about_Clicked()

        Dim f As New BradeLor.frm_about

        ' The form starts minimized, so the dialog is usually centered on the screen. It is only
        ' centered on the parent when the form is Normal.
        If Me.WindowState = FormWindowState.Minimized Then
            f.StartPosition = FormStartPosition.CenterScreen
        ElseIf Me.WindowState = FormWindowState.Normal Then
            f.StartPosition = FormStartPosition.CenterParent
        Else
            f.StartPosition = FormStartPosition.CenterScreen
        End If

        f.ShowDialog()

    End Sub


    Public Sub LaunchProcess(ByVal ProcessPath As String, ByVal CommandArg As String)

        Try
            Dim ActProcess As New Process

            ' The system's separator: Mono loads a started program's assemblies from the folder its path names.
            ActProcess.StartInfo.FileName = ProcessPath.Replace("\"c, IO.Path.DirectorySeparatorChar)
            ActProcess.StartInfo.Arguments = CommandArg

            ActProcess.StartInfo.WindowStyle = ProcessWindowStyle.Minimized
            ActProcess.Start()

        Catch : End Try
    End Sub

    Public Sub KillProcessByName(ByVal processname As String)

        For Each prog As Process In Process.GetProcesses()

            ' ProcessName has no ".exe" extension, so processname must be passed without it.
            If prog.ProcessName = processname Then
                prog.Kill()
            End If

        Next

    End Sub

    Public Function ReadSetting(ByVal sSection As String, ByVal sKey As String) As Object

        ' A missing key reads as "", which must compare as no number rather than fail.
        Return Val(Ini.GetKeyValue(sSection, sKey))

    End Function


    Public Sub WriteSetting(ByVal sSection As String, ByVal sKey As String, ByVal sValue As String)

        ' Maps Boolean text to 0/1 so ReadSetting's "= 1" checks match values saved from a
        ' Boolean. Only the exact spellings "True" and "False" are converted.
        If sValue = "False" Then sValue = CStr(0)
        If sValue = "True" Then sValue = CStr(1)

        Ini.SetKeyValue(sSection, sKey, sValue)

    End Sub

    ''' <summary>
    ''' Runs every 3000 ms. Each tick starts at most one program and clears its flag, so each
    ''' flagged program starts once. Nothing happens while a UiText.USetupClient process is running.
    ''' </summary>
    Private Sub tmr_GPPS_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ServiceTimer.Tick

        ' Set by StopAllItem. Only the first process found for each name is killed. The Try blocks
        ' absorb the index error when none is running, so one missing process does not stop the
        ' rest or the exit.
        If exit_manual = True Then
            Try
                Dim sqlPServices1() As Process = Process.GetProcessesByName(UiText.SQLProcess)
                sqlPServices1(0).Kill()
            Catch ex As Exception
            End Try

            Try
                Dim sqlPServices2() As Process = Process.GetProcessesByName(UiText.KiTSMProcess)
                sqlPServices2(0).Kill()
            Catch ex As Exception
            End Try

            Try
                Dim sqlPServices3() As Process = Process.GetProcessesByName(UiText.DS_Desktop)
                sqlPServices3(0).Kill()
            Catch ex As Exception
            End Try

            Application.Exit()

            Exit Sub
        End If

        If Process.GetProcessesByName(UiText.USetupClient).Length = 0 Then

            ' This program starts without checking for blocking applications. The next two wait
            ' until no UiText.outlook process exists, and the last also waits for
            ' UiText.Quickbooks.
            If GPPS_SQLPS_Started = True Then

                ' The 100 ms timeout keeps these tips brief. Like the startup tip, they only show
                ' when the scheduler flag is off.
                If Scheduler_Started = False Then TrayIcon.ShowBalloonTip(100, UiText.PlatformServer_Title, UiText.PlatformServer_Body, ToolTipIcon.Info)

                ' LaunchProcess swallows start failures. A missing program still clears its flag,
                ' and the sequence moves on.
                LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.RunPSQ, UiText.Silent)

                GPPS_SQLPS_Started = False


            ElseIf Process.GetProcessesByName(UiText.outlook).Length = 0 Then

                If GPPS_SQLES_Started = True Then

                    If Scheduler_Started = False Then TrayIcon.ShowBalloonTip(100, UiText.EnterpriseServer_Title, UiText.EnterpriseServer_Body, ToolTipIcon.Info)

                    LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.RunESQ, UiText.EES)

                    GPPS_SQLES_Started = False

                ElseIf Process.GetProcessesByName(UiText.Quickbooks).Length = 0 Then

                    If GPPS_QB_Started = True Then

                        If Scheduler_Started = False Then TrayIcon.ShowBalloonTip(100, UiText.QBConnector_Title, UiText.QBConnector_Body, ToolTipIcon.Info)

                        LaunchProcess(BradeLor.VALDETIA.Functions.AppPath() & UiText.RunQB, UiText.QBES)

                        GPPS_QB_Started = False

                    Else

                        ' Reached only after all three flags are cleared and no blocking
                        ' application is running, so the tray exits once its work is done.
                        Application.Exit()

                    End If

                End If

            End If

        End If

    End Sub

#Region "Tray Menu"

    Private Sub tmi_ExitApp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitItem.Click

        Application.Exit()

    End Sub

    ''' <summary>
    ''' The Help item opens the same about box as AboutItem.
    ''' </summary>
    Private Sub tmi_HelpClick(ByVal sender As Object, ByVal e As EventArgs) Handles ContactItem.Click

        tsi_about_Clicked()

    End Sub

    Private Sub tmi_OnlineSupportClick(ByVal sender As Object, ByVal e As EventArgs) Handles ForumItem.Click

        'Launches browser and opens the web page.
        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.bv, "")

    End Sub

    Private Sub tsi_viewscheduler_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SupportItem.Click

        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.sv, "")

    End Sub


    Private Sub tsi_AddEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WebsiteItem.Click

        BradeLor.VALDETIA.Functions.Browse(BradeLor.VALDETIA.Functions.Domain("") & UiText.sp, "")

    End Sub


    Private Sub tsi_OpenSchedulerFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FirstToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.bv_, "")

    End Sub

    Private Sub tsi_SynchronizeMicrosoftExchange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SecondToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.setup, "")

    End Sub

    Private Sub tsi_SynchronizeMicrosoftDynamicsCRM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ThirdToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.w_, "")

    End Sub

    Private Sub tsi_SynchronizeOutlookTSODB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FourthToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.wizard, "")

    End Sub

    Private Sub tsi_synchronizenow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HiddenToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.si, "")

    End Sub

    Private Sub tsi_AutoSyncExchange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SeventhToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.silent, "")

    End Sub

    Private Sub tsi_SynchronizeMicrosoftSQLAzure_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EighthToolItem.Click

        BradeLor.VALDETIA.Functions.Execute(BradeLor.VALDETIA.Declares.Executable.ī, "")

    End Sub

    Private Sub tsi_exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopAllItem.Click

        exit_manual = True

    End Sub


#End Region

End Class
