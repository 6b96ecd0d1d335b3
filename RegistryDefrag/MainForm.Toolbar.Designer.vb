Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents OpenButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExportButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RefreshButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HelpButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MainBar2 As DevExpress.XtraBars.Bar
    Friend WithEvents StatusItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ProgressRepository As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents TopDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LeftDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RightDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents CloseButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ZoomInButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ZoomOutButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NextButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PreviousButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StopButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ContinueButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PauseButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StartButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExitButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AboutButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ContactButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VersionItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LogoPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ContentBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents IconBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
