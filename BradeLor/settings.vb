''' <summary>
''' The hub's preferences: tray and taskbar, start, exit, transparency and the automatic update
''' check. They are read from and saved to the registry values the hub reads (Settings\..., and
''' updater\autocheck and interval, which the update checker shares).
''' </summary>
Public Class settings
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents check_trayicon As New CheckBox With {.Name = "check_trayicon", .Text = "Show the icon in the system tray", .Location = New Point(12, 12), .AutoSize = True}
    Friend WithEvents check_alwayshide As New CheckBox With {.Name = "check_alwayshide", .Text = "Always hide from the taskbar", .Location = New Point(12, 36), .AutoSize = True}
    Friend WithEvents check_hidemin As New CheckBox With {.Name = "check_hidemin", .Text = "Hide from the taskbar when minimized", .Location = New Point(12, 60), .AutoSize = True}
    Friend WithEvents check_startmin As New CheckBox With {.Name = "check_startmin", .Text = "Start minimized", .Location = New Point(12, 84), .AutoSize = True}
    Friend WithEvents check_confirmexit As New CheckBox With {.Name = "check_confirmexit", .Text = "Confirm before exit", .Location = New Point(12, 108), .AutoSize = True}
    Friend WithEvents check_transparency As New CheckBox With {.Name = "check_transparency", .Text = "Transparent window", .Location = New Point(12, 132), .AutoSize = True}
    Friend WithEvents track_transparency As New TrackBar With {.Name = "track_transparency", .Minimum = 15, .Maximum = 100, .TickFrequency = 5, .Location = New Point(160, 128), .Width = 180}
    Friend WithEvents check_autocheck As New CheckBox With {.Name = "check_autocheck", .Text = "Check for updates automatically", .Location = New Point(12, 180), .AutoSize = True}
    Friend WithEvents combo_interval As New ComboBox With {.Name = "combo_interval", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(30, 204), .Width = 200}
    Friend WithEvents btn_ok As New Button With {.Name = "btn_ok", .Text = "OK", .Location = New Point(184, 244), .DialogResult = DialogResult.OK}
    Friend WithEvents btn_cancel As New Button With {.Name = "btn_cancel", .Text = "Cancel", .Location = New Point(266, 244), .DialogResult = DialogResult.Cancel}

    ''' <summary>
    ''' Shows the preferences in the given skin; OK saves them.
    ''' </summary>
    Public Shared Function DisplaySettings(ByVal Skin As String) As DialogResult
        Using prefs As New settings
            prefs.LookAndFeel.SetSkinStyle(Skin)
            Return prefs.ShowDialog()
        End Using
    End Function

    Public Sub New()
        Me.Text = "Preferences"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MinimizeBox = False : Me.MaximizeBox = False : Me.ShowInTaskbar = False
        Me.ClientSize = New Size(352, 280)
        ' Interval codes as the hub reads them: 0 every start, 1 daily, 2 weekly, 3 every two
        ' weeks, 4 monthly.
        combo_interval.Items.AddRange(New Object() {"On every start", "Daily", "Weekly", "Every two weeks", "Monthly"})
        Me.Controls.AddRange(New Control() {check_trayicon, check_alwayshide, check_hidemin, check_startmin, check_confirmexit, check_transparency, track_transparency, check_autocheck, combo_interval, btn_ok, btn_cancel})
        Me.AcceptButton = btn_ok : Me.CancelButton = btn_cancel
    End Sub

    Private Sub settings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        check_trayicon.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "Tray_DisplayIcon", 1) = 1
        check_alwayshide.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "Tray_AlwaysHideTaskbar", 0) = 1
        check_hidemin.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "Tray_HideTaskbarMin", 0) = 1
        check_startmin.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "StartMinimized", 0) = 1
        check_confirmexit.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "Confirm_Exit", 1) = 1
        check_transparency.Checked = VALDETIA.Registry.RegIntegerRead("Settings", "Transparency_Enabled", 0) = 1
        track_transparency.Value = Math.Min(Math.Max(VALDETIA.Registry.RegIntegerRead("Settings", "Transparency_Value", 100), 15), 100)
        check_autocheck.Checked = VALDETIA.Registry.RegIntegerRead("updater", "autocheck", 1) = 1
        combo_interval.SelectedIndex = Math.Min(Math.Max(VALDETIA.Registry.RegIntegerRead("updater", "interval", 2), 0), 4)
    End Sub

    Private Sub btn_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ok.Click
        VALDETIA.Registry.RegIntegerWrite("Settings", "Tray_DisplayIcon", check_trayicon.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "Tray_AlwaysHideTaskbar", check_alwayshide.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "Tray_HideTaskbarMin", check_hidemin.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "StartMinimized", check_startmin.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "Confirm_Exit", check_confirmexit.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "Transparency_Enabled", check_transparency.Checked)
        VALDETIA.Registry.RegIntegerWrite("Settings", "Transparency_Value", track_transparency.Value)
        VALDETIA.Registry.RegIntegerWrite("updater", "autocheck", check_autocheck.Checked)
        VALDETIA.Registry.RegIntegerWrite("updater", "interval", combo_interval.SelectedIndex)
    End Sub

End Class
