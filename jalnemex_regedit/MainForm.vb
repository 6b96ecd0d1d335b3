' Declares, for the designer, the controls of a form that shows a tree view and a three-column
' list view in a split container, alongside tab pages that hold check boxes, a path text box, a
' cancel button, a marquee progress bar and a second list view. A DevExpress BarManager owns three
' bars with their buttons and submenus, and four dock controls host those bars on the form's
' edges. Three context menus of ToolStrip items are declared apart from the bars. The last few
' fields are plain runtime state for a RegSearcher-driven search rather than controls. Dispose
' releases the components container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning Dispose was called directly
        ' rather than from a finalizer, where other managed objects may already be gone; the null
        ' test covers a form whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, even when components is Nothing, so the form's own
        ' handle and child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The bars, their items and the four BarDockControl fields below all hang off this manager,
    ''' which supplies the docking and item layout for every toolbar and the status bar.
    ''' </summary>
    Private barManager As DevExpress.XtraBars.BarManager
    Private mainBar As DevExpress.XtraBars.Bar
    Private toolbarButtonOne As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private toolbarSubMenuOne As DevExpress.XtraBars.BarSubItem
    Private toolbarButtonThree As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonFour As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonFive As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonSix As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonSeven As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonEight As DevExpress.XtraBars.BarButtonItem
    Private toolbarButtonNine As DevExpress.XtraBars.BarButtonItem
    Private _toolbarButtonTen As DevExpress.XtraBars.BarButtonItem
    Private _newKeyItem As DevExpress.XtraBars.BarButtonItem
    Private secondaryBar As DevExpress.XtraBars.Bar
    Private secondarySubMenu As DevExpress.XtraBars.BarSubItem
    Private secondaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private secondaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private _favoritesMenu As DevExpress.XtraBars.BarSubItem
    Private tertiaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private tertiarySubMenuTwo As DevExpress.XtraBars.BarSubItem
    Private tertiaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private tertiaryButtonThree As DevExpress.XtraBars.BarButtonItem
    Private tertiaryButtonFour As DevExpress.XtraBars.BarButtonItem
    Private tertiaryButtonFive As DevExpress.XtraBars.BarButtonItem
    Private tertiaryButtonSix As DevExpress.XtraBars.BarButtonItem
    Private tertiaryButtonNine As DevExpress.XtraBars.BarButtonItem
    Private quaternaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private _quaternaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private _quaternarySubMenuTwo As DevExpress.XtraBars.BarSubItem
    Private _quaternaryButtonFive As DevExpress.XtraBars.BarButtonItem
    Private _quinarySubMenu As DevExpress.XtraBars.BarSubItem
    Private _quinaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private quinaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private _quinaryButtonFive As DevExpress.XtraBars.BarButtonItem
    Private _quinaryButtonSix As DevExpress.XtraBars.BarButtonItem
    Private senaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private senaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private senaryButtonThree As DevExpress.XtraBars.BarButtonItem
    Private septenarySubMenu As DevExpress.XtraBars.BarSubItem
    Private septenaryButtonOne As DevExpress.XtraBars.BarButtonItem
    Private septenaryButtonTwo As DevExpress.XtraBars.BarButtonItem
    Private septenaryButtonThree As DevExpress.XtraBars.BarButtonItem
    Private septenaryButtonFour As DevExpress.XtraBars.BarButtonItem
    Private septenaryButtonFive As DevExpress.XtraBars.BarButtonItem
    Private septenaryButtonSix As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A third Bar declared alongside the two toolbar bars; its two static items are text panels
    ''' with no click action of their own.
    ''' </summary>
    Private statusBar As DevExpress.XtraBars.Bar
    Private _statusStaticItem As DevExpress.XtraBars.BarStaticItem
    Private statusInfoItem As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' These four dock controls are the surfaces on the top, bottom, left and right edges where the
    ''' manager places docked bars; a bar can only dock to an edge that has one.
    ''' </summary>
    Private topDockControl As DevExpress.XtraBars.BarDockControl
    Private bottomDockControl As DevExpress.XtraBars.BarDockControl
    Private _leftDockControl As DevExpress.XtraBars.BarDockControl
    Private _rightDockControl As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' Repository items are editor templates that bar edit items or grid cells reference; they are
    ''' not placed on the form themselves.
    ''' </summary>
    Private _textEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private pathTextEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private imageComboBoxEditor As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' A WinForms ContextMenuStrip, separate from the BarManager, so its items raise
    ''' ToolStripMenuItem Click events rather than bar ItemClick events.
    ''' </summary>
    Private treeContextMenu As ContextMenuStrip
    Private treeContextOpenItem As ToolStripMenuItem
    Private treeContextSeparatorOne As ToolStripSeparator
    Private treeContextItemTwo As ToolStripMenuItem
    Private treeContextItemThree As ToolStripMenuItem
    Private treeContextSeparatorTwo As ToolStripSeparator
    Private treeContextItemFour As ToolStripMenuItem
    Private treeContextSeparatorThree As ToolStripSeparator
    Private treeContextItemFive As ToolStripMenuItem
    Private treeContextItemSix As ToolStripMenuItem
    Private listHeaderItemOne As ToolStripMenuItem
    Private listHeaderItemTwo As ToolStripMenuItem
    Private listHeaderSeparator As ToolStripSeparator
    Private listHeaderItemThree As ToolStripMenuItem
    Private listHeaderItemFour As ToolStripMenuItem
    Private listHeaderItemFive As ToolStripMenuItem
    Private listHeaderSeparatorTwo As ToolStripSeparator
    Private listHeaderItemSix As ToolStripMenuItem
    Private listHeaderItemSeven As ToolStripMenuItem
    Private listHeaderItemEight As ToolStripMenuItem
    Private listHeaderSeparatorThree As ToolStripSeparator
    Private listHeaderItemNine As ToolStripMenuItem
    Private listHeaderItemTen As ToolStripMenuItem
    Private listHeaderSeparatorFour As ToolStripSeparator
    Private listHeaderItemEleven As ToolStripMenuItem
    Private listHeaderItemTwelve As ToolStripMenuItem
    Private listImageList As ImageList
    ''' <summary>
    ''' A second WinForms context menu with its own items and separators, kept apart from the first
    ''' menu's items.
    ''' </summary>
    Private treeNodeContextMenu As ContextMenuStrip
    Private treeNodeItemOne As ToolStripMenuItem
    Private treeNodeSeparator As ToolStripSeparator
    Private treeNodeItemTwo As ToolStripMenuItem
    Private _treeNodeItemThree As ToolStripMenuItem
    Private _treeNodeSeparatorTwo As ToolStripSeparator
    Private _treeNodeItemFour As ToolStripMenuItem
    Private _treeNodeSeparatorThree As ToolStripSeparator
    Private _treeNodeItemFive As ToolStripMenuItem
    Private _treeNodeItemSix As ToolStripMenuItem
    Private _treeNodeSeparatorFour As ToolStripSeparator
    Private _treeNodeItemSeven As ToolStripMenuItem
    Private _treeNodeItemEight As ToolStripMenuItem
    Private _treeNodeItemNine As ToolStripMenuItem
    Private _treeNodeItemTen As ToolStripMenuItem
    Private _treeNodeSeparatorFive As ToolStripSeparator
    Private _treeNodeItemEleven As ToolStripMenuItem
    Private _toolPanel As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The split container holds two panels side by side, and the user can drag the splitter
    ''' between them to change their sizes.
    ''' </summary>
    Private _splitContainer As DevExpress.XtraEditors.SplitContainerControl
    Private _keyTree As System.Windows.Forms.TreeView
    Private _valueList As System.Windows.Forms.ListView
    Private _nameColumn As System.Windows.Forms.ColumnHeader
    Private _typeColumn As System.Windows.Forms.ColumnHeader
    Private _dataColumn As System.Windows.Forms.ColumnHeader
    Private _tabControl As DevExpress.XtraTab.XtraTabControl
    Private _firstTabPage As DevExpress.XtraTab.XtraTabPage
    Private progressPanel As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A marquee bar only animates to show that work is going on; it has no value or percentage to
    ''' update.
    ''' </summary>
    Private _marqueeProgressBar As DevExpress.XtraEditors.MarqueeProgressBarControl
    Private _secondTabPage As DevExpress.XtraTab.XtraTabPage
    Private _searchLabel As DevExpress.XtraEditors.LabelControl
    Private _modeLabel As DevExpress.XtraEditors.LabelControl
    Private _checkEditOne As DevExpress.XtraEditors.CheckEdit
    Private _checkEditTwo As DevExpress.XtraEditors.CheckEdit
    Private _checkEditThree As DevExpress.XtraEditors.CheckEdit
    Private _pathLabel As DevExpress.XtraEditors.LabelControl
    Private _pathTextBox As DevExpress.XtraEditors.TextEdit
    Private _checkEditFour As DevExpress.XtraEditors.CheckEdit
    Private _checkEditFive As DevExpress.XtraEditors.CheckEdit
    Private _cancelButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This list view comes from a separate third-party library, so it follows that library's API
    ''' rather than System.Windows.Forms.ListView.
    ''' </summary>
    Private _itemList As LidorSystems.IntegralUI.Lists.ListView
    Private _exportButtonItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' This field and the ones after it are not controls; they hold runtime state, and the Integer
    ''' starts at 0.
    ''' </summary>
    Private _scanCount As Integer
    ''' <summary>
    ''' Stays Nothing until code assigns a node, so any reader must allow for Nothing.
    ''' </summary>
    Private _currentNode As System.Windows.Forms.TreeNode
    ''' <summary>
    ''' This flag and _isSearching are separate Booleans that both start as False; setting one
    ''' leaves the other unchanged.
    ''' </summary>
    Private isScanning As Boolean
    Private _searcher As CrackSoft.RegExplore.Registry.RegSearcher
    ''' <summary>
    ''' Until a value is assigned, this holds DateTime.MinValue, so a time span taken from it before
    ''' a search starts would measure from that date.
    ''' </summary>
    Private _searchStartTime As System.DateTime
    Private _isSearching As Boolean

End Class
