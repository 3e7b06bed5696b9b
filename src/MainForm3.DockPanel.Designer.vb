Partial Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavigationElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents NavigationContent2 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ListGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ListView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ReportsElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents SettingsElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ReportsContent As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ReportsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReportsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SettingsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents AddressRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PhoneRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EmailRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents StatusRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents NotesRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CreatedRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents UpdatedRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents OwnerRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SearchGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SearchView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HistoryView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SelectedColumn As DevExpress.XtraGrid.Columns.GridColumn

End Class
