Imports DevExpress.XtraVerticalGrid.Rows

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents EditorRowItem01 As EditorRow
    Friend WithEvents EditorRowItem02 As EditorRow
    Friend WithEvents EditorRowItem03 As EditorRow
    Friend WithEvents EditorRowItem04 As EditorRow
    Friend WithEvents EditorRowItem05 As EditorRow
    Friend WithEvents EditorRowItem06 As EditorRow
    Friend WithEvents CategoryRowItem01 As CategoryRow
    Friend WithEvents EditorRowItem07 As EditorRow
    Friend WithEvents EditorRowItem08 As EditorRow
    Friend WithEvents EditorRowItem09 As EditorRow
    Friend WithEvents EditorRowItem10 As EditorRow
    Friend WithEvents CategoryRowItem02 As CategoryRow
    Friend WithEvents EditorRowItem11 As EditorRow
    Friend WithEvents EditorRowItem12 As EditorRow
    Friend WithEvents EditorRowItem13 As EditorRow
    Friend WithEvents EditorRowItem14 As EditorRow
    Friend WithEvents EditorRowItem15 As EditorRow
    Friend WithEvents CategoryRowItem03 As CategoryRow
    Friend WithEvents EditorRowItem16 As EditorRow
    Friend WithEvents EditorRowItem17 As EditorRow
    Friend WithEvents EditorRowItem18 As EditorRow
    Friend WithEvents CategoryRowItem04 As CategoryRow
    Friend WithEvents EditorRowItem19 As EditorRow
    Friend WithEvents EditorRowItem20 As EditorRow
    Friend WithEvents EditorRowItem21 As EditorRow
    Friend WithEvents EditorRowItem22 As EditorRow
    Friend WithEvents CategoryRowItem05 As CategoryRow
    Friend WithEvents EditorRowItem23 As EditorRow
    Friend WithEvents EditorRowItem24 As EditorRow
    Friend WithEvents EditorRowItem25 As EditorRow

End Class
