Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents HomeLink As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuManager As DevExpress.XtraBars.BarManager
    Friend WithEvents MainBar As DevExpress.XtraBars.Bar
    Friend WithEvents FileMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents NewItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents CopyItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PasteItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CutItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DeleteItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UndoItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RedoItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExitItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ShowToolbarItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ShowStatusBarItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents WordWrapItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ShowGridItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ReadOnlyItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents ZoomItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ZoomSpinEdit As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents HelpMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents AboutItem As DevExpress.XtraBars.BarButtonItem
End Class
