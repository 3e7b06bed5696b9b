Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PrimaryEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SecondaryEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavigationAccordion As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents ContentContainerOne As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ContentContainerTwo As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ContentContainerThree As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionElementOne As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementTwo As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementThree As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ContentContainerFour As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionElementFour As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementFive As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementSix As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementSeven As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ContentContainerFive As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ContentContainerSix As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents ContentContainerSeven As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumnOne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnTwo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnThree As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnSix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnSeven As DevExpress.XtraGrid.Columns.GridColumn
End Class
