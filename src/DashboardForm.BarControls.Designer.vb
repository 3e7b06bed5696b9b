Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns


Partial Public NotInheritable Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstMenuItem As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumnOne As GridColumn
    Friend WithEvents GridColumnTwo As GridColumn
    Friend WithEvents GridColumnThree As GridColumn
    Friend WithEvents GridColumnFour As GridColumn
    Friend WithEvents GridColumnFive As GridColumn
    Friend WithEvents GridColumnSix As GridColumn
    Friend WithEvents GridColumnSeven As GridColumn
    Friend WithEvents GridColumnEight As GridColumn
    Friend WithEvents GridColumnNine As GridColumn
    Friend WithEvents GridColumnTen As GridColumn
    Friend WithEvents GridColumnEleven As GridColumn
    Friend WithEvents GridColumnTwelve As GridColumn
    Friend WithEvents GridColumnThirteen As GridColumn
    Friend WithEvents GridColumnFourteen As GridColumn

    Friend WithEvents GridColumnFifteen As GridColumn
    Friend WithEvents GridColumnSixteen As GridColumn
    Friend WithEvents ThirdMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator2 As ToolStripSeparator
    Friend WithEvents ToolBarManager As BarManager
    Friend WithEvents DockControlOne As BarDockControl
    Friend WithEvents DockControlTwo As BarDockControl
    Friend WithEvents DockControlThree As BarDockControl
    Friend WithEvents DockControlFour As BarDockControl
    Friend WithEvents ButtonItem As BarButtonItem
    Friend WithEvents CheckItem As BarCheckItem

End Class
