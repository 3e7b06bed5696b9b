Partial Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents EditorRowOne As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowTwo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowThree As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowFour As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowFive As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowSix As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowSeven As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowEight As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowNine As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowTen As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowEleven As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRowTwelve As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ContentContainer As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents DataGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionElementOne As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementTwo As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementThree As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementFour As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementFive As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementSix As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementSeven As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementEight As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementNine As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementTen As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementEleven As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionElementTwelve As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents DockManager As DevExpress.XtraBars.Docking.DockManager
End Class
