' Holds, as fields, the form's rich text editor, its ribbon and the ribbon bar items for undo and
' redo, file commands, printing, document properties, the clipboard and font formatting; nothing
' here creates, configures or links them. Each field is declared WithEvents, so methods of this
' class can handle its events with Handles clauses. Any other partial declaration of this sealed
' form shares the same fields.
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Friend access lets any code in the assembly replace a field; assigning a new object detaches
    ''' the Handles-clause handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents EditorControl As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents UndoBarItem As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents RedoBarItem As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents NewFileItem As DevExpress.XtraRichEdit.UI.FileNewItem
    Friend WithEvents OpenFileItem As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents SaveFileItem As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents SaveAsFileItem As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents QuickPrintItem As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents PrintItem2 As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents PrintPreviewItem As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    Friend WithEvents DocumentPropertiesItem As DevExpress.XtraRichEdit.UI.ShowDocumentPropertiesFormItem
    Friend WithEvents PasteItem As DevExpress.XtraRichEdit.UI.PasteItem
    Friend WithEvents CutItem As DevExpress.XtraRichEdit.UI.CutItem
    Friend WithEvents CopyItem As DevExpress.XtraRichEdit.UI.CopyItem
    Friend WithEvents PasteSpecialItem As DevExpress.XtraRichEdit.UI.PasteSpecialItem
    ''' <summary>
    ''' A BarButtonGroup shows the bar items added to it side by side as one block.
    ''' </summary>
    Friend WithEvents ClipboardGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents FontNameItem As DevExpress.XtraRichEdit.UI.ChangeFontNameItem
    ''' <summary>
    ''' A repository item only stores editor settings; it appears only once assigned as a bar edit
    ''' item's editor.
    ''' </summary>
    Friend WithEvents FontNameEdit As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents FontSizeItem As DevExpress.XtraRichEdit.UI.ChangeFontSizeItem
    Friend WithEvents FontSizeEdit As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents FontSizeIncreaseItem As DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem
    Friend WithEvents FontSizeDecreaseItem As DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem
    ''' <summary>
    ''' A second group kept apart from ClipboardGroup2, so each holds its own set of items.
    ''' </summary>
    Friend WithEvents FormatButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BoldItem As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ItalicItem As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents UnderlineItem As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents DoubleUnderlineItem As DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem
    Friend WithEvents StrikeoutItem As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents DoubleStrikeoutItem As DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem
End Class
