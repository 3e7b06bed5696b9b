Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThirdButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FourthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FifthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SixthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FirstPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SeventhButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ThirdPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer

    Friend WithEvents EighthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NotificationAlerter As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents NinthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TenthButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FourthPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
