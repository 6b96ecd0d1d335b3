Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemImages As System.Windows.Forms.ImageList
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ItemContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextFirstItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextFirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextSecondItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextThirdItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextSecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextFourthItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ListItemFirst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemSecond As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListItemThird As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemFourth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemFifth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListItemSixth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemSeventh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemEighth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListItemNinth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemTenth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListItemEleventh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListItemTwelfth As System.Windows.Forms.ToolStripMenuItem
End Class
