' Declares the main form's controls as Friend WithEvents fields: ToolStrip menu items and
' separators, DevExpress labels, two progress bars, a BackgroundWorker and a DevExpress bar check
' item. Because they are WithEvents, methods with Handles clauses attach to whichever object each
' field holds.
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A WinForms ProgressBar defaults to a Minimum of 0 and a Maximum of 100, so values assigned
    ''' to it must fall within that range unless the bounds are changed.
    ''' </summary>
    Friend WithEvents MainProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SubProgressBar As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread. When RunWorkerAsync is called from the
    ''' UI thread, ProgressChanged and RunWorkerCompleted are raised back on the UI thread.
    ''' </summary>
    Friend WithEvents BackgroundTask As System.ComponentModel.BackgroundWorker
    Friend WithEvents TitleLabel3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents VersionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CopyrightLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WebsiteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is an XtraBars item rather than a ToolStrip item, so it raises DevExpress bar events
    ''' instead of ToolStripItem events.
    ''' </summary>
    Friend WithEvents AutoSaveCheck As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
