' Declares the form's File, Edit and View toolbar items as WithEvents fields, so handlers in the
' partial class can bind to them with Handles clauses; the form derives from XtraForm and cannot
' be inherited.
Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each field stays Nothing until assigned, and WithEvents handlers attach only once an
    ''' instance is assigned.
    ''' </summary>
    Friend WithEvents FileNewButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FileOpenButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FileSaveButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FileSaveAsButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FilePrintButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FilePrintPreviewButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditUndoButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditRedoButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditCutButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditCopyButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditPasteButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditDeleteButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewSubMenu As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A BarEditItem hosts an in-place editor supplied by a repository item, such as the search
    ''' lookup item below.
    ''' </summary>
    Friend WithEvents ZoomEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents LookUpRepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
End Class
