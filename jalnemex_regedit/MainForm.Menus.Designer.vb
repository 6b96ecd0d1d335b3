Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThirdButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FourthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FifthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FirstSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents SixthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SeventhButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EighthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents NinthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EleventhButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThirdSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents TwelfthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThirteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FourteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FifteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SixteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SeventeenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EighteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NineteenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FourthSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents FirstCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents SecondCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents TwentiethButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TwentyFirstButton As DevExpress.XtraBars.BarButtonItem
End Class
