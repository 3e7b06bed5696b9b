Partial Public NotInheritable Class EntryDialog
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CompanyLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents NewCompanyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NewItemButton As DevExpress.XtraEditors.SimpleButton

    Private Sub HandleFormLoad(sender As Object, e As EventArgs)

    End Sub

End Class
