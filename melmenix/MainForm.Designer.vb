<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private barManager As DevExpress.XtraBars.BarManager
    Private fileMenuItem As DevExpress.XtraBars.BarSubItem
    Private exitItem As DevExpress.XtraBars.BarButtonItem
    Private newItem As DevExpress.XtraBars.BarButtonItem
    Private viewMenuItem As DevExpress.XtraBars.BarSubItem
    Private zoomInItem As DevExpress.XtraBars.BarButtonItem
    Private zoomOutItem As DevExpress.XtraBars.BarButtonItem
    Private fitWidthItem As DevExpress.XtraBars.BarButtonItem
    Private _resetZoomItem As DevExpress.XtraBars.BarButtonItem
    Private previousPageItem As DevExpress.XtraBars.BarButtonItem
    Private nextPageItem As DevExpress.XtraBars.BarButtonItem
    Private firstPageItem As DevExpress.XtraBars.BarButtonItem
    Private toolsMenuItem As DevExpress.XtraBars.BarSubItem
    Private helpMenuItem As DevExpress.XtraBars.BarSubItem
    Private themeMenuItem As DevExpress.XtraBars.BarSubItem
    Private darkThemeItem As DevExpress.XtraBars.BarCheckItem
    Private lightThemeItem As DevExpress.XtraBars.BarCheckItem
    Private compactModeItem As DevExpress.XtraBars.BarCheckItem
    Private fullScreenItem As DevExpress.XtraBars.BarCheckItem
    Private aboutItem As DevExpress.XtraBars.BarButtonItem
    Private recentMenuItem As DevExpress.XtraBars.BarSubItem
    Private clearRecentItem As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemOne As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemTwo As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemThree As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemFour As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemFive As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemSix As DevExpress.XtraBars.BarButtonItem
    Private recentFileItemSeven As DevExpress.XtraBars.BarButtonItem
    Private settingsItem As DevExpress.XtraBars.BarButtonItem
    Private optionsMenuItem As DevExpress.XtraBars.BarSubItem
    Private autoSaveItem As DevExpress.XtraBars.BarCheckItem
    Private spellCheckItem As DevExpress.XtraBars.BarCheckItem
    Private lineNumbersItem As DevExpress.XtraBars.BarCheckItem
    Private wordWrapItem As DevExpress.XtraBars.BarCheckItem
    Private statusBarItem As DevExpress.XtraBars.BarCheckItem
    Private alwaysOnTopItem As DevExpress.XtraBars.BarCheckItem
    Private windowMenuItem As DevExpress.XtraBars.BarSubItem
    Private minimizeItem As DevExpress.XtraBars.BarButtonItem
    Private maximizeItem As DevExpress.XtraBars.BarButtonItem
    Private restoreItem As DevExpress.XtraBars.BarButtonItem
    Private closeWindowItem As DevExpress.XtraBars.BarButtonItem
    Private _duplicateItem As DevExpress.XtraBars.BarButtonItem
    Private _renameItem As DevExpress.XtraBars.BarButtonItem
    Private deleteItem As DevExpress.XtraBars.BarButtonItem
    Private brightnessTrackBar As DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
    Private volumeTrackBar As DevExpress.XtraEditors.Repository.RepositoryItemTrackBar
    Private trayContextMenu As System.Windows.Forms.ContextMenuStrip
    Private trayShowItem As System.Windows.Forms.ToolStripMenuItem
    Private trayHideItem As System.Windows.Forms.ToolStripMenuItem
    Private traySeparatorOne As System.Windows.Forms.ToolStripSeparator
    Private trayExitItem As System.Windows.Forms.ToolStripMenuItem
    Private trayOptionsItem As System.Windows.Forms.ToolStripMenuItem
    Private traySeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Private trayAboutItem As System.Windows.Forms.ToolStripMenuItem
    Private trayHelpItem As System.Windows.Forms.ToolStripMenuItem
    Private traySeparatorThree As System.Windows.Forms.ToolStripSeparator
    Private contextCutItem As System.Windows.Forms.ToolStripMenuItem
    Private contextCopyItem As System.Windows.Forms.ToolStripMenuItem
    Private contextSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Private contextPasteItem As System.Windows.Forms.ToolStripMenuItem
    Private contextDeleteItem As System.Windows.Forms.ToolStripMenuItem
    Private contextSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Private contextSelectAllItem As System.Windows.Forms.ToolStripMenuItem
    Private contextSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Private contextUndoItem As System.Windows.Forms.ToolStripMenuItem
    Private contextRedoItem As System.Windows.Forms.ToolStripMenuItem
    Private contextFindItem As System.Windows.Forms.ToolStripMenuItem
    Private contextReplaceItem As System.Windows.Forms.ToolStripMenuItem
    Private contextGoToItem As System.Windows.Forms.ToolStripMenuItem
    Private contextSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Private contextSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Private contextPropertiesItem As System.Windows.Forms.ToolStripMenuItem
    Private contextRefreshItem As System.Windows.Forms.ToolStripMenuItem
    Private refreshTimer As System.Windows.Forms.Timer
    Private headerPanel As DevExpress.XtraEditors.PanelControl
    Private _logoPictureBox As System.Windows.Forms.PictureBox
    Private _footerPanel As DevExpress.XtraEditors.PanelControl
    Private _footerLogoPictureBox As System.Windows.Forms.PictureBox
    Private _statusBar As DevExpress.XtraBars.Bar
    Private statusTextItem As DevExpress.XtraBars.BarStaticItem
    Private supportLink As System.Windows.Forms.LinkLabel
    Private sidePanel As DevExpress.XtraEditors.PanelControl
    Private sideLinkOne As System.Windows.Forms.LinkLabel
    Private sideLinkTwo As System.Windows.Forms.LinkLabel
    Private pictureHover As System.Windows.Forms.PictureBox
    Private displayMenuItem As DevExpress.XtraBars.BarSubItem
    Private showRulersItem As DevExpress.XtraBars.BarCheckItem
    Private languageMenuItem As DevExpress.XtraBars.BarSubItem
    Private accessibilityMenuItem As DevExpress.XtraBars.BarSubItem
    Private feedbackLink As System.Windows.Forms.LinkLabel
    Private advancedMenuItem As DevExpress.XtraBars.BarSubItem
    Private debugMenuItem As DevExpress.XtraBars.BarSubItem
    Private diagnosticsMenuItem As DevExpress.XtraBars.BarSubItem
    Private CheckableBarItem As DevExpress.XtraBars.BarCheckItem
    Private largeIconsItem As DevExpress.XtraBars.BarCheckItem
    Private smallIconsItem As DevExpress.XtraBars.BarCheckItem
    Private compactLayoutItem As DevExpress.XtraBars.BarCheckItem
    Private openItem2 As DevExpress.XtraBars.BarButtonItem
    Private aboutLogoPictureBox As System.Windows.Forms.PictureBox
    Private updatesLink As System.Windows.Forms.LinkLabel
    Private donatePictureBox As System.Windows.Forms.PictureBox
    Private docsLink As System.Windows.Forms.LinkLabel
    Private tutorialCheckItem As System.Windows.Forms.LinkLabel
    Private autoUpdateItem As DevExpress.XtraBars.BarCheckItem
    Private bugReportLink As System.Windows.Forms.LinkLabel
    Private changelogLink As System.Windows.Forms.LinkLabel
    Private checkUpdatesItem As DevExpress.XtraBars.BarButtonItem
    Private printItem2 As DevExpress.XtraBars.BarButtonItem
    Private exportItem2 As DevExpress.XtraBars.BarButtonItem
    Private contactPictureBox As System.Windows.Forms.PictureBox
    Private Const WmWindowPosChanging As Integer = 70
    Private SuppressCloseConfirm As Boolean
    Private dragStartX As Integer
End Class
