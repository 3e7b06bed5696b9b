Partial NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents EditorRow1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow5 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow6 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow7 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow8 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow9 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow10 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents MultiRowProperties1 As DevExpress.XtraVerticalGrid.Rows.MultiEditorRowProperties
    Friend WithEvents MultiRowProperties2 As DevExpress.XtraVerticalGrid.Rows.MultiEditorRowProperties
    Friend DockManager As DevExpress.XtraBars.Docking.DockManager
    Friend DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents VerticalGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents EditorRow11 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow12 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow13 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow14 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow15 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow16 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow17 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow18 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow19 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow20 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow21 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EditorRow22 As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
