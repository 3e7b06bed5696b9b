Partial Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GroupPanel As DevExpress.XtraEditors.GroupControl
End Class
