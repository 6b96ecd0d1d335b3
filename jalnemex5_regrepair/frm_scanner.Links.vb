' Event handlers for the scanner form. A timer cycles a loading animation through RefreshGif,
' which keeps its frame counter between ticks. Link labels start a scan, launch other programs,
' open web pages or show dialogs, and the tray icon brings the window back. The export link writes
' the parallel Category_* collections to a delimited text file, so they must already be filled.
Imports jalnemex5_regrepair.mod_regrepair_arrays
Imports DevExpress.XtraEditors
Imports BradeLor
Partial Public Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Gif_LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gif_LoadTimer.Tick
        ' A counter value n from 0 to 10 shows Loading_(n+1), and 11 shows Loading_0, so the
        ' sequence returns to its first resource.
        Select Case RefreshGif
            Case 0
                LoadingGif.ContentImage = My.Resources.Loading_1
            Case 1
                LoadingGif.ContentImage = My.Resources.Loading_2
            Case 2
                LoadingGif.ContentImage = My.Resources.Loading_3
            Case 3
                LoadingGif.ContentImage = My.Resources.Loading_4
            Case 4
                LoadingGif.ContentImage = My.Resources.Loading_5
            Case 5
                LoadingGif.ContentImage = My.Resources.Loading_6
            Case 6
                LoadingGif.ContentImage = My.Resources.Loading_7
            Case 7
                LoadingGif.ContentImage = My.Resources.Loading_8
            Case 8
                LoadingGif.ContentImage = My.Resources.Loading_9
            Case 9
                LoadingGif.ContentImage = My.Resources.Loading_10
            Case 10
                LoadingGif.ContentImage = My.Resources.Loading_11
            Case 11
                LoadingGif.ContentImage = My.Resources.Loading_0
        End Select

        ' Wrapping at 11 keeps the counter in 0–11. A value above 11 set elsewhere would match no
        ' case, leave the image unchanged and keep growing.
        If RefreshGif = 11 Then
            RefreshGif = 0
        Else
            RefreshGif += 1
        End If

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The scan starts only while the button still reads "Begin Scan": the link sets OneClick
        ' and then raises the button's click. Once the button text changes, the link does nothing.
        If btn_next.Text = "Begin Scan" Then
            OneClick = True
            btn_next.PerformClick()
        End If

    End Sub
    Private Sub RichListView1_ItemObjectClicked(ByVal sender As Object, ByVal e As LidorSystems.IntegralUI.ObjectClickEventArgs) Handles RichListView1.ItemObjectClicked

        ' Only clicks on an embedded LinkLabel open the modal errors dialog, and this handler
        ' waits until the dialog closes.
        If TypeOf CType(e, LidorSystems.IntegralUI.ObjectEventArgs).Object Is LinkLabel Then

            Dim K_errors As LinkLabel = DirectCast(CType(e, LidorSystems.IntegralUI.ObjectEventArgs).Object, LinkLabel)
            Dim snap As String = K_errors.Links(0).LinkData.ToString
            frm_errors.ShowDialog()

        End If

    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        DDX.Registry.Execute(DDX.Declares.Executable.StartCenter, "RunAs")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        DDX.Registry.Execute(DDX.Declares.Executable.RecoveryCenter, "RunAs")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        DDX.Common.BrowseTo(DDX.Common.Domain("") & "register", "", True)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        DDX.Common.BrowseTo(DDX.Common.Domain("") & "support", "", True)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        DDX.Common.BrowseTo(DDX.Common.Domain("") & "support", "", True)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        DDX.Common.BrowseTo(DDX.Common.Domain("") & "support", "", True)
    End Sub
    Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipClicked
        BringFront()
    End Sub
    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        BringFront()
    End Sub
    ''' <summary>
    ''' Turning TopMost on and off around BringToFront raises the window without leaving it pinned
    ''' on top. The tray icon is hidden once the form is back, and any exception is swallowed.
    ''' </summary>
    Public Sub BringFront()
        Try
            Me.TopMost = True
            Me.BringToFront()
            Me.TopMost = False
            Me.TopMost = True
            Me.BringToFront()
            Me.TopMost = False
            NotifyIcon1.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub linklabel_export_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklabel_export.LinkClicked
        ExportErrorstoFile()
    End Sub
    ''' <summary>
    ''' Each entry becomes one line of category, key, value, data and description. Every collection
    ''' is read up to the count of Category_Data, so each must hold at least that many items.
    ''' </summary>
    Private Sub ExportErrorstoFile()

        Dim cat_col As String
        Dim key_col As String
        Dim tab_col As String
        Dim values_col As String

        Dim cdb_col As String = ""
        Dim delim As String

        Dim p_data As String
        Dim p_item As Integer

        Dim retval As DialogResult
        retval = ExporttoFile.ShowDialog()

        If retval = DialogResult.OK Then

            ' Filter 2 selects commas and any other filter selects tabs. For example, category "A"
            ' and key "B" begin a line as "A,B," or as A, Tab, B, Tab.
            Select Case ExporttoFile.FilterIndex
                Case 2
                    delim = ","
                Case Else
                    delim = vbTab
            End Select

            For p_item = 0 To Category_Data.Count - 1

                cat_col = CType(Category_Category(p_item), String)
                key_col = CType(Category_Keys(p_item), String)
                values_col = CType(Category_Values(p_item), String)
                tab_col = CType(Category_Data(p_item), String)
                ' Each pair of line breaks in the description becomes two spaces. Single line
                ' breaks are kept.
                p_data = Replace(CType(Category_Description(p_item), String), vbNewLine & vbNewLine, "  ")
                cdb_col = cdb_col & cat_col & delim & key_col & delim & values_col & delim & tab_col & delim & p_data & vbNewLine

            Next

            ExporttoFile.AddExtension = True
            ' False overwrites any existing file, and an empty Category_Data writes an empty file.
            My.Computer.FileSystem.WriteAllText(ExporttoFile.FileName, cdb_col, False)

        End If

    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        frm_about.DisplayAbout(New frm_about)
    End Sub
End Class
