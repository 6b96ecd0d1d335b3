' Declares the Friend WithEvents fields MainForm uses for its DevExpress toolbar, status bar
' labels, dock areas and in-place editors, plus a Windows Forms context menu with its items and
' separators. Because they are WithEvents, handlers in any part of the partial class can attach to
' these fields through Handles clauses.
#Region "Compile Options"

Option Explicit On
Option Strict Off

#End Region

#Region "Imports"


Imports ddx.msg
Imports ddx.functions
Imports ddx.API.Regedit
Imports ddx.API.Regedit.Hex

Imports LidorSystems.IntegralUI
Imports LidorSystems.IntegralUI.Lists

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Imports LidorSystems.IntegralUI.Resources

#End Region

#Region "Main Prorgam"

Partial Public Class MainForm : Inherits DevExpress.XtraEditors.XtraForm

#Region "Control Declarations"

    ''' <summary>
    ''' WithEvents fields start as Nothing, so each must be assigned before its members are used or
    ''' a NullReferenceException follows.
    ''' </summary>
    Friend WithEvents ButtonItemOne As BarButtonItem
    Friend WithEvents SubMenuItem As BarSubItem
    Friend WithEvents ButtonItemTwo As BarButtonItem
    Friend WithEvents ButtonItemThree As BarButtonItem
    Friend WithEvents ButtonItemFour As BarButtonItem
    Friend WithEvents ButtonItemFive As BarButtonItem
    Friend WithEvents ButtonItemSix As BarButtonItem
    Friend WithEvents ButtonItemSeven As BarButtonItem
    Friend WithEvents ToolBar As Bar
    Friend WithEvents StatusLabel As BarStaticItem
    Friend WithEvents StatusInfoLabel As BarStaticItem
    ''' <summary>
    ''' The four BarDockControl edges are the areas where Bar objects such as ToolBar can dock.
    ''' </summary>
    Friend WithEvents TopDock As BarDockControl
    Friend WithEvents BottomDock As BarDockControl
    Friend WithEvents LeftDock As BarDockControl
    Friend WithEvents RightDock As BarDockControl
    ''' <summary>
    ''' Repository items hold editor settings rather than being visible controls; an edit item uses
    ''' one to build its in-place editor.
    ''' </summary>
    Friend WithEvents TextEditorOne As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents TextEditorTwo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ImageComboEditor As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ButtonEditor As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents SearchTextEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    ''' <summary>
    ''' This ContextMenuStrip is separate from the DevExpress bars, and its entries appear in the
    ''' order they sit in its Items collection.
    ''' </summary>
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
#End Region

End Class

#End Region
