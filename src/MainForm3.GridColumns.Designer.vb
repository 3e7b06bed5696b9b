Partial Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventeenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents EighteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NineteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentiethColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentyFirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentySecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentyThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents MenuItems As System.Collections.Generic.List(Of System.Windows.Forms.ToolStripMenuItem)
End Class
