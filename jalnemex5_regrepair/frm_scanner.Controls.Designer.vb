Partial Class frm_scanner
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_next As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Scan_StartupApps As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_RecentShortcuts As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_DeepAnalysis As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_AddRemoveProgramEntries As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_FileTypes As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_HelpFiles As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_SharedFilesAssemblies As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer_GUIUpdater As System.Windows.Forms.Timer
    Friend WithEvents Scan_ApplicationPaths As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_SystemExtensions As System.ComponentModel.BackgroundWorker
    Friend WithEvents Scan_FontFiles As System.ComponentModel.BackgroundWorker
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichListView1 As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents Scan_ActiveXDLLCOM As System.ComponentModel.BackgroundWorker
    Friend WithEvents Gif_LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
End Class
