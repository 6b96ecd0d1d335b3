Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents MainToolBar As DevExpress.XtraBars.Bar
    Friend WithEvents ToolButtonOne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonTwo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SubMenuOne As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolButtonThree As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonFour As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonFive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonSix As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonSeven As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonEight As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonNine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonTen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonEleven As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondaryToolBar As DevExpress.XtraBars.Bar
    Friend WithEvents SubMenuTwo As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolButtonTwelve As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirteen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupContainerItem As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolButtonFourteen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SubMenuThree As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ToolButtonFifteen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonSixteen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonSeventeen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonEighteen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonNineteen As DevExpress.XtraBars.BarButtonItem
End Class
