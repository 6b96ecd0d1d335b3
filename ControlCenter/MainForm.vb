' A designer-generated partial class for a DevExpress XtraForm, whose fields hold the form's
' controls: header, footer, side and detail panels with labels, links and pictures, a bar manager
' with menus and buttons, and a notification-area icon with its context menu. Every control field
' is private, so other code reaches the form only through the public State field and the class's
' other parts. Dispose first clears the shared execution marker on AppContext.Current, then
' releases the components container, then hands off to the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Variables "

    ''' <summary>
    ''' The container disposed in Dispose; components registered in it are released with the form
    ''' instead of one by one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The DevExpress PanelControl fields group the form's labels, links and pictures into top,
    ''' footer, side and detail areas.
    ''' </summary>
    Private topPanel As DevExpress.XtraEditors.PanelControl
    Private titleLabel As System.Windows.Forms.Label
    Private websiteLink As System.Windows.Forms.LinkLabel
    Private logoPicture As System.Windows.Forms.PictureBox
    Private iconPicture As System.Windows.Forms.PictureBox
    Private supportLink As System.Windows.Forms.LinkLabel
    Private versionLabel As DevExpress.XtraEditors.LabelControl
    Private licenseLink As System.Windows.Forms.LinkLabel
    Private bannerPicture As System.Windows.Forms.PictureBox
    Private helpLink As System.Windows.Forms.LinkLabel
    Private homeLink As System.Windows.Forms.LinkLabel
    Private _footerLabel As DevExpress.XtraEditors.LabelControl
    Private footerPanel As DevExpress.XtraEditors.PanelControl
    Private captionLabel As System.Windows.Forms.Label
    Private forumLink As System.Windows.Forms.LinkLabel
    Private forumPicture As System.Windows.Forms.PictureBox
    Private sidePanel As DevExpress.XtraEditors.PanelControl
    Private sideLabel As System.Windows.Forms.Label
    Private sideLink As System.Windows.Forms.LinkLabel
    Private sidePicture As System.Windows.Forms.PictureBox
    Private sidePicture2 As System.Windows.Forms.PictureBox
    Private detailPanel As DevExpress.XtraEditors.PanelControl
    Private detailLabel As System.Windows.Forms.Label
    Private detailLink As System.Windows.Forms.LinkLabel
    Private detailPicture As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The BarManager owns mainBar and statusBar and shows them inside the four BarDockControl
    ''' fields that follow, one for each edge of the form.
    ''' </summary>
    Private barManager As DevExpress.XtraBars.BarManager
    Private mainBar As DevExpress.XtraBars.Bar
    Private statusBar As DevExpress.XtraBars.Bar
    Private topDock As DevExpress.XtraBars.BarDockControl
    Private bottomDock As DevExpress.XtraBars.BarDockControl
    Private leftDock As DevExpress.XtraBars.BarDockControl
    Private rightDock As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A DefaultLookAndFeel component sets the skin and paint style that DevExpress controls on the
    ''' form use by default.
    ''' </summary>
    Private lookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Private fileMenuItem As DevExpress.XtraBars.BarSubItem
    Private editMenuItem As DevExpress.XtraBars.BarSubItem
    Private viewMenuItem As DevExpress.XtraBars.BarSubItem
    Private toolsMenuItem As DevExpress.XtraBars.BarSubItem
    Private openItem As DevExpress.XtraBars.BarButtonItem
    Private saveItem As DevExpress.XtraBars.BarButtonItem
    Private exitItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The NotifyIcon shows the application in the notification area, and trayMenu below is its
    ''' right-click menu.
    ''' </summary>
    Private trayIcon As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' The ToolStripMenuItem and ToolStripSeparator fields from here to the end of the tray block
    ''' are the entries of this menu, with the separators splitting it into groups.
    ''' </summary>
    Private trayMenu As System.Windows.Forms.ContextMenuStrip
    Private showTrayItem As System.Windows.Forms.ToolStripMenuItem
    Private hideTrayItem As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator1 As System.Windows.Forms.ToolStripSeparator
    Private exitTrayItem As System.Windows.Forms.ToolStripMenuItem
    Private _restoreTrayItem As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator2 As System.Windows.Forms.ToolStripSeparator
    Private trayMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator3 As System.Windows.Forms.ToolStripSeparator
    Private trayMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator4 As System.Windows.Forms.ToolStripSeparator
    Private trayMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator5 As System.Windows.Forms.ToolStripSeparator
    Private _trayMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Private trayMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator6 As System.Windows.Forms.ToolStripSeparator
    Private trayMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Private traySeparator7 As System.Windows.Forms.ToolStripSeparator
    Private trayMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The BarButtonItem fields are commands the bar manager can place on mainBar, statusBar or the
    ''' menus.
    ''' </summary>
    Private barItem1 As DevExpress.XtraBars.BarButtonItem
    Private barItem2 As DevExpress.XtraBars.BarButtonItem
    Private barItem3 As DevExpress.XtraBars.BarButtonItem
    Private _barItem4 As DevExpress.XtraBars.BarButtonItem
    Private barItem5 As DevExpress.XtraBars.BarButtonItem
    Private barItem6 As DevExpress.XtraBars.BarButtonItem
    Private barItem7 As DevExpress.XtraBars.BarButtonItem
    Private barItem8 As DevExpress.XtraBars.BarButtonItem
    Private barItem9 As DevExpress.XtraBars.BarButtonItem
    Private _barItem10 As DevExpress.XtraBars.BarButtonItem
    Private _barItem11 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike BarButtonItem, a BarCheckItem keeps a checked state that flips each time it is
    ''' clicked, so these items act as on/off toggles.
    ''' </summary>
    Private _checkItem1 As DevExpress.XtraBars.BarCheckItem
    Private _checkItem2 As DevExpress.XtraBars.BarCheckItem
    Private _checkItem3 As DevExpress.XtraBars.BarCheckItem
    Private _checkItem4 As DevExpress.XtraBars.BarCheckItem
    Private _barItem12 As DevExpress.XtraBars.BarButtonItem
    Private _barItem13 As DevExpress.XtraBars.BarButtonItem
    Private _barItem14 As DevExpress.XtraBars.BarButtonItem
    Private _barItem15 As DevExpress.XtraBars.BarButtonItem
    Private _barItem16 As DevExpress.XtraBars.BarButtonItem
    Private _barItem17 As DevExpress.XtraBars.BarButtonItem
    Private _barItem18 As DevExpress.XtraBars.BarButtonItem
    Private _trayMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Private _traySeparator8 As System.Windows.Forms.ToolStripSeparator
    Private _barItem19 As DevExpress.XtraBars.BarButtonItem
    Private _checkItem5 As DevExpress.XtraBars.BarCheckItem
    Private _barItem20 As DevExpress.XtraBars.BarButtonItem
    Private _barItem21 As DevExpress.XtraBars.BarButtonItem
    Private _contactLink As System.Windows.Forms.LinkLabel
    Private _barItem22 As DevExpress.XtraBars.BarButtonItem
    Private _contentPanel As System.Windows.Forms.Panel
    Private _contentPicture As System.Windows.Forms.PictureBox
    Private _toolTipController As DevExpress.Utils.ToolTipController
    Private _aboutLink As System.Windows.Forms.LinkLabel
    Private _aboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private _updateLink As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' An Integer field, so it starts at 0 for each new form.
    ''' </summary>
    Private _loadStep As Integer
    ''' <summary>
    ''' A VB Const is fixed at compile time and implicitly Shared, so every instance sees 70 and it
    ''' cannot be assigned.
    ''' </summary>
    Private Const PanelHeight As Integer = 70
    ''' <summary>
    ''' Being Shared, one counter serves every MainForm in the process and starts at 0, not one per
    ''' form.
    ''' </summary>
    Private Shared _instanceCount As Integer
    ''' <summary>
    ''' Starts False for each new form, since Boolean fields default to False.
    ''' </summary>
    Private _isLoaded As Boolean

    ''' <summary>
    ''' A public field, not a property, so any code holding the form can read it or replace it
    ''' directly, with no change notification.
    ''' </summary>
    Public State As AppState

#End Region

    '-----------------------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Sits before the disposing check, so the marker is reset to ExecutionMarker.None both
        ' when Dispose is called and when the finalizer runs, and before any component is
        ' released.
        AppContext.Current.Marker = ExecutionMarker.None
        ' disposing is True only on an explicit Dispose call; on the finalizer path other managed
        ' objects may already be finalized, so the container is left alone.
        If disposing Then
            ' components stays Nothing until something assigns it, and this check keeps Dispose
            ' from raising NullReferenceException when it is Nothing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever disposing is, and last, so the base form releases its window handle and
        ' child controls after the container.
        MyBase.Dispose(disposing)
    End Sub

End Class
