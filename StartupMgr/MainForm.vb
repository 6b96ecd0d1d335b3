' Designer-side half of the main window, a DevExpress XtraForm, declaring the menus, toolbars,
' status bar, docking panel, labels, browser and timer that make up the interface, plus a few
' working-state fields. Dispose releases the designer's component container before handing off to
' the base form. The fields are private to this form, so any partial half of MainForm may read or
' replace them, and the form's other code relies on these names.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form override dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, not on finalization, so other
        ' managed objects are touched only when they are known to be alive; components stays
        ' Nothing if no container was ever created, hence the check.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' The base call has to run on both paths so the window handle and child controls are
        ' released; leaving it out would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' directly without marshalling.
    ''' </summary>
    Private refreshTimer As System.Windows.Forms.Timer
    Private iconImages As System.Windows.Forms.ImageList
    Private contextMenu As System.Windows.Forms.ContextMenuStrip
    Private contextMenuOpenItem As System.Windows.Forms.ToolStripMenuItem
    Private contextMenuCloseItem As System.Windows.Forms.ToolStripMenuItem
    Private toolbarImages As System.Windows.Forms.ImageList
    Private lookAndFeel As DevExpress.LookAndFeel.DefaultLookAndFeel
    Private logoPictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A BarManager owns the bars and their items and places its bars along the four
    ''' BarDockControls declared below.
    ''' </summary>
    Private barManager As DevExpress.XtraBars.BarManager
    Private mainBar As DevExpress.XtraBars.Bar
    Private fileMenuItem As DevExpress.XtraBars.BarSubItem
    Private newItem As DevExpress.XtraBars.BarButtonItem
    Private _openItem As DevExpress.XtraBars.BarButtonItem
    Private saveItem As DevExpress.XtraBars.BarButtonItem
    Private exitItem As DevExpress.XtraBars.BarButtonItem
    Private editMenuItem As DevExpress.XtraBars.BarSubItem
    Private _copyItem As DevExpress.XtraBars.BarButtonItem
    Private _pasteItem As DevExpress.XtraBars.BarButtonItem
    Private _deleteItem As DevExpress.XtraBars.BarButtonItem
    Private selectAllItem As DevExpress.XtraBars.BarButtonItem
    Private findItem As DevExpress.XtraBars.BarButtonItem
    Private replaceItem As DevExpress.XtraBars.BarButtonItem
    Private undoItem As DevExpress.XtraBars.BarButtonItem
    Private viewMenuItem As DevExpress.XtraBars.BarSubItem
    Private showToolbarItem As DevExpress.XtraBars.BarCheckItem
    Private showStatusBarItem As DevExpress.XtraBars.BarCheckItem
    Private showNavigatorItem As DevExpress.XtraBars.BarCheckItem
    Private showGridItem As DevExpress.XtraBars.BarCheckItem
    Private showLabelsItem As DevExpress.XtraBars.BarCheckItem
    Private helpItem As DevExpress.XtraBars.BarButtonItem
    Private toolsMenuItem As DevExpress.XtraBars.BarSubItem
    Private optionsItem As DevExpress.XtraBars.BarButtonItem
    Private refreshItem As DevExpress.XtraBars.BarButtonItem
    Private _closeItem As DevExpress.XtraBars.BarButtonItem
    Private printItem As DevExpress.XtraBars.BarButtonItem
    Private previewItem As DevExpress.XtraBars.BarButtonItem
    Private exportItem As DevExpress.XtraBars.BarButtonItem
    Private importItem As DevExpress.XtraBars.BarButtonItem
    Private secondaryBar As DevExpress.XtraBars.Bar
    Private statusBar As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' Each of these four hosts the bars docked to one edge of the form.
    ''' </summary>
    Private topDock As DevExpress.XtraBars.BarDockControl
    Private bottomDock As DevExpress.XtraBars.BarDockControl
    Private leftDock As DevExpress.XtraBars.BarDockControl
    Private rightDock As DevExpress.XtraBars.BarDockControl
    Private aboutItem As DevExpress.XtraBars.BarButtonItem
    Private helpTopicsItem As DevExpress.XtraBars.BarButtonItem
    Private checkUpdatesItem As DevExpress.XtraBars.BarButtonItem
    Private registerItem As DevExpress.XtraBars.BarButtonItem
    Private supportItem As DevExpress.XtraBars.BarButtonItem
    Private websiteItem As DevExpress.XtraBars.BarButtonItem
    Private feedbackItem As DevExpress.XtraBars.BarButtonItem
    Private licenseItem As DevExpress.XtraBars.BarButtonItem
    Private titleLabel As DevExpress.XtraEditors.LabelControl
    Private subtitleLabel As DevExpress.XtraEditors.LabelControl
    Private versionLabel As DevExpress.XtraEditors.LabelControl
    Private copyrightLabel As DevExpress.XtraEditors.LabelControl
    Private infoLabel As DevExpress.XtraEditors.LabelControl
    Private hintLabel As DevExpress.XtraEditors.LabelControl
    Private footerLabel As DevExpress.XtraEditors.LabelControl
    Private linkLabel As System.Windows.Forms.LinkLabel
    Private userStatusItem As DevExpress.XtraBars.BarStaticItem
    Private dateStatusItem As DevExpress.XtraBars.BarStaticItem
    Private accountMenuItem As DevExpress.XtraBars.BarSubItem
    Private loginItem As DevExpress.XtraBars.BarButtonItem
    Private logoutItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A DockPanel shows its content through a ControlContainer, so child controls go into
    ''' _controlContainer rather than straight onto _dockPanel.
    ''' </summary>
    Private _dockManager As DevExpress.XtraBars.Docking.DockManager
    Private _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Private _controlContainer As DevExpress.XtraBars.Docking.ControlContainer
    Private _panel As System.Windows.Forms.Panel
    Private _iconPictureBox As System.Windows.Forms.PictureBox
    Private _nameLabel As System.Windows.Forms.Label
    Private _descriptionLabel As System.Windows.Forms.Label
    Private _connectItem As DevExpress.XtraBars.BarButtonItem
    Private _disconnectItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' WebBrowser wraps an ActiveX control and has to be created and used on the STA UI thread.
    ''' </summary>
    Private _browser As System.Windows.Forms.WebBrowser
    Private _reloadItem As DevExpress.XtraBars.BarButtonItem

#Region " Private "

#Region " Declarations "

    ''' <summary>
    ''' The initializer runs during construction, right after the base constructor, so _state
    ''' already holds an instance before any form code reads it.
    ''' </summary>
    Private _state As New IniFile
    Private _isBusy As Boolean
    ''' <summary>
    ''' An Integer starts at 0, which is also a valid first index, so this value alone cannot tell
    ''' "nothing selected" apart from "first item selected".
    ''' </summary>
    Private _selectedIndex As Integer
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Private _currentPath As String
    ''' <summary>
    ''' Both arrays start as Nothing, so code must assign them before reading Length or elements.
    ''' </summary>
    Private _rawEntries() As String
    Private _entryFields() As String

#End Region

#End Region

End Class
