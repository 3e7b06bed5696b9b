Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BarButtonOne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPageOne As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonGroupOne As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonTwo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonThree As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonFour As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonGroupTwo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonFive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonSix As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonSeven As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageTwo As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageThree As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonGroupThree As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageFour As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonGroupFour As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonEight As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonNine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonTen As DevExpress.XtraBars.BarButtonItem
End Class
