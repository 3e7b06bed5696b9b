Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ActiveColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
End Class
