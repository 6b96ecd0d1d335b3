' Declares the form's controls as Friend WithEvents fields, inheriting from the DevExpress
' XtraForm. The fields cover two bars with four dock controls, fourteen bar button items, a
' sub-item, two static bar items, an IntegralUI list view, nine label controls and a WinForms link
' label.
Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because these fields are WithEvents, any handler bound to them with Handles follows the
    ''' field. Assigning a new instance moves the handlers to it, and each field stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Friend WithEvents ToolbarButton1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TopBar As DevExpress.XtraBars.Bar
    Friend WithEvents BottomBar As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' These four BarDockControl fields are the DevExpress dock areas at the form's edges, where
    ''' bars can be docked.
    ''' </summary>
    Friend WithEvents BarDockTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ToolbarButton5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton12 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The list view comes from the IntegralUI library, not DevExpress, so its events and members
    ''' follow that library's API.
    ''' </summary>
    Friend WithEvents ItemList As LidorSystems.IntegralUI.Lists.ListView
    Friend WithEvents StatusLabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel9 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' HelpLink is the standard WinForms LinkLabel, unlike the DevExpress label controls above.
    ''' </summary>
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    Friend WithEvents StatusItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents StatusItem2 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' A BarSubItem shows its linked bar items as a drop-down menu.
    ''' </summary>
    Friend WithEvents ButtonGroup As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolbarButton13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolbarButton14 As DevExpress.XtraBars.BarButtonItem
End Class
