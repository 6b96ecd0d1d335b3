<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        CodeTracker.StartupConfig.ActiveForm = ExecutionMarker.None
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private linkHelp As System.Windows.Forms.LinkLabel
    Private barManager As DevExpress.XtraBars.BarManager
    Private newButton As DevExpress.XtraBars.BarButtonItem
    Private closeItem As DevExpress.XtraBars.BarButtonItem
    Private copyButton As DevExpress.XtraBars.BarButtonItem
    Private pasteButton As DevExpress.XtraBars.BarButtonItem
    Private cutButton As DevExpress.XtraBars.BarButtonItem
    Private deleteButton As DevExpress.XtraBars.BarButtonItem
    Private fitPageItem As DevExpress.XtraBars.BarButtonItem
    Private redoButton As DevExpress.XtraBars.BarButtonItem
    Private exitButton2 As DevExpress.XtraBars.BarButtonItem
    Private toolsMenu As DevExpress.XtraBars.BarSubItem
    Private showToolbarCheck As DevExpress.XtraBars.BarCheckItem
    Private showStatusBarCheck As DevExpress.XtraBars.BarCheckItem
    Private autoStartCheck2 As DevExpress.XtraBars.BarCheckItem
    Private showGridCheck As DevExpress.XtraBars.BarCheckItem
    Private fullScreenCheck As DevExpress.XtraBars.BarCheckItem
    Private zoomEdit As DevExpress.XtraBars.BarEditItem
    Private openButton2 As DevExpress.XtraBars.BarButtonItem
    Private checkUpdateItem As DevExpress.XtraBars.BarButtonItem
    Private licenseItem As DevExpress.XtraBars.BarButtonItem
    Private feedbackItem As DevExpress.XtraBars.BarButtonItem
    Private progressEditItem As DevExpress.XtraBars.BarEditItem
    Private dockTop As DevExpress.XtraBars.BarDockControl
    Private dockLeft As DevExpress.XtraBars.BarDockControl
    Private dockRight As DevExpress.XtraBars.BarDockControl
    Private homeItem As DevExpress.XtraBars.BarButtonItem
    Private backItem As DevExpress.XtraBars.BarButtonItem
    Private forwardItem As DevExpress.XtraBars.BarButtonItem
    Private bookmarkItem As DevExpress.XtraBars.BarButtonItem
    Private copyUrlItem As DevExpress.XtraBars.BarButtonItem
    Private aboutButton2 As DevExpress.XtraBars.BarButtonItem
    Private addressStatic As DevExpress.XtraBars.BarStaticItem
    Private _docsLink As System.Windows.Forms.LinkLabel
    Private _donateLink As System.Windows.Forms.LinkLabel
    Private _footerLabel As System.Windows.Forms.Label
    Private _footerIcon As System.Windows.Forms.PictureBox
    Private _footerPanel2 As DevExpress.XtraEditors.PanelControl
    Private _sideLabel As System.Windows.Forms.Label
    Private _autoCheckBox As DevExpress.XtraEditors.CheckEdit
    Private _trayRestartItem As System.Windows.Forms.ToolStripMenuItem
    Private trayWebsiteItem As System.Windows.Forms.ToolStripMenuItem
    Private downloadBar As System.Windows.Forms.ProgressBar
    Private elapsedLabel As DevExpress.XtraEditors.LabelControl
    Private remainingLabel As DevExpress.XtraEditors.LabelControl
    Private pathLabel As DevExpress.XtraEditors.LabelControl
    Private autoCheckItem As DevExpress.XtraBars.BarCheckItem
    Private languageMenu As System.Windows.Forms.ToolStripMenuItem
    Private languageItem As DevExpress.XtraBars.BarButtonItem

    Private hideOnClose As Boolean
    Private workerThread As System.Threading.Thread
    Private _fileCount As Integer
    Private _fragmentCount As Integer
    Private iniFile As New BradeLor.IniFile
    Private oneClickRun As Boolean
    Private pendingList As New System.Collections.ArrayList
    Public IsActive As Boolean
    Private lastState As Integer
End Class
