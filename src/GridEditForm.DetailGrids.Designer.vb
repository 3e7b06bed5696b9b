Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TitleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AmountColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailsTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SummaryTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DetailGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents QuantityColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReportGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ReportGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ArchiveGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RegionColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChannelColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HistoryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FilterPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents FilterContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ActionPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
End Class
