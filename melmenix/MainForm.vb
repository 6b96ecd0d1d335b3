' Partial form that snaps its window to the edges of the screen's working area while it is being
' moved, and loads toolbar and menu images from resources. WndProc catches the position-changing
' message and, while ShowStatusItem is checked, hands its LParam to SnapToWorkingArea before
' default processing. SnapToWorkingArea reads the proposed position from that pointer, pulls any
' coordinate within AutoHideDelay of an edge onto the edge, and writes the result back into the
' same memory. LoadToolbarGlyphs loads each image once and lets menu items share the button
' glyphs.
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach to these controls, and
    ''' reassigning a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents HoverPicture As System.Windows.Forms.PictureBox
    Friend WithEvents FileMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolbarCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents StatusBarCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents LockLayoutCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ViewMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents HelpMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolsMenu2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents WindowMenu2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents OptionsMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents SnapCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ThemeCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents SoundCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents FullScreenCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents LanguageMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents OpenItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents BannerPicture As System.Windows.Forms.PictureBox
    Friend WithEvents CloseButtonPicture As System.Windows.Forms.PictureBox
    Friend WithEvents VersionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SupportPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ContactLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DownloadPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ManualLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ForumLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TutorialLink As System.Windows.Forms.LinkLabel
    Friend WithEvents PinCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PrivacyLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LicenseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CopyrightLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SaveItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExportItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AboutLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TitlePicture As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Windows message id for WM_WINDOWPOSCHANGING, sent before a move or resize is applied, so
    ''' changing the position data it points to changes where the window lands.
    ''' </summary>
    Const WmWindowPosChanging As Integer = &H46
    ''' <summary>
    ''' Calls SnapToWorkingArea when the window position is changing
    ''' and the matching menu option is checked.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        Select Case m.Msg
            Case WmWindowPosChanging
                ' Snapping is gated on ShowStatusItem's check state; when it is unchecked the
                ' message passes through untouched.
                If Me.ShowStatusItem.Checked Then
                    ' A width adjustment of 0 keeps the full frame border width in the outer-size
                    ' estimate.
                    SnapToWorkingArea(Me, m.LParam, 0)
                End If
        End Select
        ' Runs after snapping so default handling sees the edited position; calling it first would
        ' apply the unsnapped position.
        MyBase.WndProc(m)

    End Sub

    ''' <summary>
    ''' SnapToWorkingArea moves the form onto the edges of the working area
    ''' of the screen when it comes within the margin of an edge
    ''' </summary>
    ''' <param name="clientForm">Primary or derived form</param>
    ''' <param name="LParam">The LParam of the window message, pointing to the position structure.</param>
    ''' <param name="widthAdjustment">Amount subtracted from the frame border width</param>
    Public Overloads Sub SnapToWorkingArea(ByVal clientForm As Form, _
            ByVal LParam As IntPtr, ByVal widthAdjustment As Integer)

        Dim ClientRect As Rectangle
        Dim msg As Dimensions

        Dim TotalScreen As Rectangle
        Dim workingScreen As Rectangle

        ' throw if client is null
        If clientForm Is Nothing Then
            Throw New ArgumentNullException("clientForm")
        End If

        ' An ArgumentException raised inside this block is caught and ignored, leaving the message
        ' data as it was.
        Try
            ' initialize msg to default values
            msg = New Dimensions()

            ' assign values
            msg = CType(Marshal.PtrToStructure(LParam, GetType(Dimensions)), Dimensions)

            ' skip when either position is zero
            If (msg.Height = 0 OrElse msg.Width = 0) Then
                Return
            End If

            ' Approximates the outer window size from the client area: the width gains the frame
            ' border less widthAdjustment, and the height gains the frame border plus the caption
            ' bar.
            ClientRect = clientForm.RectangleToScreen(clientForm.ClientRectangle)
            ClientRect.Width += SystemInformation.FrameBorderSize.Width - widthAdjustment
            ClientRect.Height += SystemInformation.FrameBorderSize.Height + SystemInformation.CaptionHeight

            ' Uses the working area of the screen holding the window, so snapping follows
            ' whichever monitor the form is on.
            workingScreen = Screen.GetWorkingArea(ClientRect)

            ' form is up against the left screen
            If msg.Width >= workingScreen.X - AutoHideDelay AndAlso msg.Width <= workingScreen.X + AutoHideDelay Then
                ' Width holds the proposed left coordinate. With a margin of 10 and a working area
                ' starting at X = 0, a proposed left of 7 falls in -10..10 and becomes 0.
                msg.Width = workingScreen.X

            End If

            ' Difference is how much of the primary screen's height lies outside the working area,
            ' used to widen the top snap zone when the working area starts below 0.
            TotalScreen = Screen.GetBounds(Screen.PrimaryScreen.Bounds)
            Dim difference As Integer = TotalScreen.Height - workingScreen.Height

            ' form is up against the top screen
            If msg.Height >= 0 - AutoHideDelay AndAlso workingScreen.Y > 0 AndAlso msg.Height <= difference + AutoHideDelay OrElse workingScreen.Y <= 0 AndAlso (msg.Height >= 0 - AutoHideDelay AndAlso msg.Height <= AutoHideDelay) Then
                ' AndAlso binds tighter than OrElse, so the test reads: (working area starts below
                ' 0 and top is in -margin..difference+margin) or (working area starts at or above
                ' 0 and top is in -margin..margin). Example: height 1080, working height 1040, Y =
                ' 40, margin 10, so difference is 40; a proposed top of 30 is in -10..50 and is
                ' set to 40.
                If difference > 0 Then
                    msg.Height = workingScreen.Y
                Else
                    msg.Height = 0
                End If

            End If


            ' form is up against the right screen
            If msg.Width + ClientRect.Width <= workingScreen.Right + AutoHideDelay AndAlso msg.Width + ClientRect.Width >= workingScreen.Right - AutoHideDelay Then
                ' relocate the screen so that it fits within the total screen
                msg.Width = workingScreen.Right - (ClientRect.Width + SystemInformation.FrameBorderSize.Width) + 2
            End If

            ' form is up against the bottom screen
            If msg.Height + ClientRect.Height <= workingScreen.Bottom + AutoHideDelay AndAlso msg.Height + ClientRect.Height >= workingScreen.Bottom - AutoHideDelay Then
                ' relocate the screen so that it fits within the total screen
                msg.Height = workingScreen.Bottom - (ClientRect.Height + SystemInformation.FrameBorderSize.Height) + 2
            End If


            ' The right and bottom checks above compare the far edge against the working area's
            ' Right and Bottom, then place the window flush with them. Example: Right = 1920,
            ' estimated width 800, frame width 4, margin 10; a left of 1115 puts the edge at 1915,
            ' within 1910..1930, so the left becomes 1920 - 804 + 2 = 1118. Writing back into
            ' LParam is what makes the snap take effect.
            Marshal.StructureToPtr(msg, LParam, True)

        Catch ex As ArgumentException
        End Try

    End Sub
    ''' <summary>
    ''' Loads each button glyph from its resource key through GetFileImage, then gives menu items
    ''' the glyph already loaded instead of loading the file a second time.
    ''' </summary>
    Private Sub LoadToolbarGlyphs()

        '' Set the Button Icons
        OpenItem.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.OpenKey)
        HelpButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.HelpKey)
        ' Must follow the HelpButton assignment; reading the glyph earlier would copy whatever
        ' image the button held before.
        EighteenthMenuItem.Image = HelpButton.Glyph
        PrintButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.PrintKey)
        EleventhMenuItem.Image = PrintButton.Glyph
        SaveButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.SaveKey)
        EighthMenuItem.Image = SaveButton.Glyph
        OpenButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.OpenButtonKey)
        FilterButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.FilterKey)
        TwelfthMenuItem.Image = FilterButton.Glyph
        ImportButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ImportKey)
        ThirdMenuItem.Image = ImportButton.Glyph
        ExitButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ExitKey)
        ExportItem.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ExportItemKey)
        RefreshButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.RefreshKey)
        SearchButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.SearchKey)
        SettingsButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.SettingsKey)
        NewButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.NewKey)
        ThirteenthMenuItem.Image = NewButton.Glyph
        CopyButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.CopyKey)
        FourteenthMenuItem.Image = CopyButton.Glyph
        SaveItem.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.SaveItemKey)
        ' FifteenthMenuItem takes ExportItem's glyph, which was loaded several lines above.
        FifteenthMenuItem.Image = ExportItem.Glyph
        CutButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.CutKey)
        SixteenthMenuItem.Image = CutButton.Glyph
        ExportButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ExportKey)
        SecondMenuItem.Image = ExportButton.Glyph
        ResetButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ResetKey)
        FourthMenuItem.Image = ResetButton.Glyph
        AboutButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.AboutKey)
        ChangeUserButton.Glyph = BradeLor.VALDETIA.Common.GetFileImage(ImageResources2.ChangeUserKey)
        ' SeventhMenuItem and TenthMenuItem both show the About glyph, after it has been assigned
        ' two lines up.
        SeventhMenuItem.Image = AboutButton.Glyph
        TenthMenuItem.Image = AboutButton.Glyph
    End Sub

End Class
