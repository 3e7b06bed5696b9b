Partial Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FilterEditor As DevExpress.DataAccess.UI.FilterEditorControl
End Class
