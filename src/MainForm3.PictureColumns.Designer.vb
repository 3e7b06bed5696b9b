Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ColumnOne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThree2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrimaryPictureRepository As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ColumnFour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavigationContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents NavigationElement4 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ActiveGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnFive2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeven2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnNine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondaryPictureRepository As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ColumnTen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnEleven As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwelve As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThirteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFourteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ColumnFifteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSixteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeventeen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEighteen As DevExpress.XtraGrid.Columns.GridColumn
End Class
