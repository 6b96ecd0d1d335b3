Imports BradeLor
Imports BradeLor.VALDETIA
Partial Public Class start : Inherits DevExpress.XtraEditors.XtraForm

    Dim mSnapOffset As Integer = 5

    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> _
    Public Structure WINDOWPOS
        Public hwnd As IntPtr
        Public hwndInsertAfter As IntPtr
        Public x As Integer
        Public y As Integer
        Public cx As Integer
        Public cy As Integer
        Public flags As Integer
    End Structure

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        frm_about.DisplayAbout(New frm_about)
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Common.LaunchHelpfile()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Common.LaunchHelpfile()
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        settings.DisplaySettings(DefaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        AfterSettings()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        settings.DisplaySettings(DefaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        AfterSettings()
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        settings.DisplaySettings(DefaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        AfterSettings()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Registry.Execute(Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Registry.Execute(Declares.Executable.RegRepair, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Registry.Execute(Declares.Executable.StartupMgr, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Registry.Execute(Declares.Executable.RegOptimize, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Registry.Execute(Declares.Executable.RegEditor, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Registry.Execute(Declares.Executable.DiskDefrag, "RunAs")
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Registry.Execute(7, "RunAs")
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BarButtonItem31_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        Common.BrowseTo(Common.Domain("support"), "", True)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.WindowState = FormWindowState.Normal
    End Sub
    Public Sub HoverPanelControl7(ByVal InOut As Boolean)
        Dim HoverOver As Boolean = True
        If InOut = False Then
            PanelControl7.BackgroundImage = Nothing
        ElseIf InOut = HoverOver Then
            PanelControl7.BackgroundImage = My.Resources.res_hoverover_bg1
        End If
    End Sub
    Private Sub PanelControl7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl7.MouseEnter
        HoverPanelControl7(True)
    End Sub

    Private Sub PanelControl7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl7.MouseLeave
        HoverPanelControl7(False)
    End Sub

    Private Sub LinkLabel5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseEnter
        HoverPanelControl7(True)
    End Sub

    Private Sub LinkLabel5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseLeave
        HoverPanelControl7(False)
    End Sub

    Private Sub LinkLabel4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseEnter
        HoverPanelControl7(True)
    End Sub

    Private Sub LinkLabel4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseLeave
        HoverPanelControl7(False)
    End Sub

    Private Sub LinkLabel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseEnter
        HoverPanelControl7(True)
    End Sub

    Private Sub LinkLabel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        HoverPanelControl7(False)
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        HoverPanelControl7(True)
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        HoverPanelControl7(False)
    End Sub

    Public Sub HoverPanelControl8(ByVal InOut As Boolean)
        Dim HoverOver As Boolean = True
        If InOut = False Then
            PanelControl8.BackgroundImage = Nothing
        ElseIf InOut = HoverOver Then
            PanelControl8.BackgroundImage = My.Resources.res_hoverover_bg1
        End If
    End Sub
    Private Sub PanelControl8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl8.MouseEnter
        HoverPanelControl8(True)
    End Sub

    Private Sub PanelControl8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl8.MouseLeave
        HoverPanelControl8(False)
    End Sub

    Private Sub LinkLabel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseEnter
        HoverPanelControl8(True)
    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        HoverPanelControl8(False)
    End Sub

    Private Sub LinkLabel6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseEnter
        HoverPanelControl8(True)
    End Sub

    Private Sub LinkLabel6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseLeave
        HoverPanelControl8(False)
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        HoverPanelControl8(True)
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        HoverPanelControl8(False)
    End Sub

    Public Sub HoverPanelControl9(ByVal InOut As Boolean)
        Dim HoverOver As Boolean = True
        If InOut = False Then
            PanelControl9.BackgroundImage = Nothing
        ElseIf InOut = HoverOver Then
            PanelControl9.BackgroundImage = My.Resources.res_hoverover_bg1
        End If
    End Sub
    Private Sub PanelControl9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl9.MouseEnter
        HoverPanelControl9(True)
    End Sub

    Private Sub PanelControl9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelControl9.MouseLeave
        HoverPanelControl9(False)
    End Sub

    Private Sub LinkLabel10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseEnter
        HoverPanelControl9(True)
    End Sub

    Private Sub LinkLabel10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel10.MouseLeave
        HoverPanelControl9(False)
    End Sub

    Private Sub LinkLabel9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseEnter
        HoverPanelControl9(True)
    End Sub

    Private Sub LinkLabel9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel9.MouseLeave
        HoverPanelControl9(False)
    End Sub

    Private Sub PictureBox6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        HoverPanelControl9(True)
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        HoverPanelControl9(False)
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Common.BrowseTo(Common.Domain("compare"), "", True)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        BradeLor.VALDETIA.Registry.Execute(Declares.Executable.RegRepair, "/oneclick")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        BradeLor.VALDETIA.Registry.Execute(Declares.Executable.RegOptimize, "/oneclick")
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        BradeLor.VALDETIA.Registry.Execute(Declares.Executable.DiskDefrag, "RunAs")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        BradeLor.VALDETIA.Registry.Execute(Declares.Executable.DiskDefrag, "/oneclick")
    End Sub

    Private Sub BarCheckItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.ItemClick, BarButtonItem17.ItemClick
        Me.Close()
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        settings.DisplaySettings(DefaultLookAndFeel1.LookAndFeel.ActiveSkinName)
        AfterSettings()
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Common.BrowseTo(Common.Domain("support"), "", True)
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        frm_about.DisplayAbout(New frm_about)
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Dim sender1 As String
        Dim sender2 As Boolean

        sender1 = LinkLabel11.Text
        If sender1 = "Enable Active Repair" Then
            sender2 = True
            BradeLor.frm_loading.DisplayLoading(2500, "Enabling Active Repair")
            LinkLabel11.Text = "Disable Active Repair"
            BarCheckItem2.Caption = "Active Repair Enabled"
            BarCheckItem2.Checked = True
        Else
            sender2 = False
            BradeLor.frm_loading.DisplayLoading(3500, "Disabling Active Repair")
            LinkLabel11.Text = "Enable Active Repair"
            BarCheckItem2.Caption = "Active Repair Disabled"
            BarCheckItem2.Checked = False
        End If
        BradeLor.VALDETIA.Registry.RegIntegerWrite("Main", "ActiveTech", sender2)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Dim sender1 As String
        Dim sender2 As Boolean

        sender1 = LinkLabel11.Text
        If sender1 = "Enable Active Repair" Then
            sender2 = True
            BradeLor.frm_loading.DisplayLoading(2500, "Enabling Active Repair")
            LinkLabel11.Text = "Disable Active Repair"
            BarCheckItem2.Caption = "Active Repair Enabled"
            BarCheckItem2.Checked = True
        Else
            sender2 = False
            BradeLor.frm_loading.DisplayLoading(3500, "Disabling Active Repair")
            LinkLabel11.Text = "Enable Active Repair"
            BarCheckItem2.Caption = "Active Repair Disabled"
            BarCheckItem2.Checked = False
        End If
        BradeLor.VALDETIA.Registry.RegIntegerWrite("Main", "ActiveTech", sender2)
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged

    End Sub

    Private Sub BarCheckItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.ItemClick
        Dim sender1 As String

        sender1 = LinkLabel11.Text
        If sender1 = "Enable Active Repair" Then
            BradeLor.frm_loading.DisplayLoading(2500, "Enabling Active Repair")
            LinkLabel11.Text = "Disable Active Repair"
            BarCheckItem2.Caption = "Active Repair Enabled"
            BarCheckItem2.Checked = True
        Else
            BradeLor.frm_loading.DisplayLoading(3500, "Disabling Active Repair")
            LinkLabel11.Text = "Enable Active Repair"
            BarCheckItem2.Caption = "Active Repair Disabled"
            BarCheckItem2.Checked = False
        End If
        BradeLor.VALDETIA.Registry.RegIntegerWrite("Main", "ActiveTech", BarCheckItem2.Checked)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Registry.Execute(Declares.Executable.RegRepair, "RunAs")
    End Sub

    Private Sub LinkLabel7_LinkClicked_1(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Common.BrowseTo(Common.Domain("compare"), "", True)
    End Sub

    Private Sub LinkLabel8_LinkClicked_1(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Common.BrowseTo(Common.Domain("compare"), "", True)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Registry.Execute(Declares.Executable.RegOptimize, "RunAs")
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Registry.Execute(Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        Registry.Execute(Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        Registry.Execute(Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Registry.Execute(Declares.Executable.RegRepair, "RunAs")
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        Registry.Execute(Declares.Executable.StartupMgr, "RunAs")
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Registry.Execute(Declares.Executable.RegOptimize, "RunAs")
    End Sub

    Private Sub BarButtonItem30_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        Registry.Execute(Declares.Executable.RegEditor, "RunAs")
    End Sub

    Private Sub BarButtonItem29_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        Registry.Execute(Declares.Executable.DiskDefrag, "RunAs")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Common.BrowseTo(Common.Domain("/?refer=apptitle"), "", True)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Registry.Execute(Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub BarButtonItem32_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        Registry.Execute(Declares.Executable.RegOptimize, "RunAs")
    End Sub

    Private Sub BarButtonItem33_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        Registry.Execute(Declares.Executable.RegEditor, "RunAs")
    End Sub

End Class
