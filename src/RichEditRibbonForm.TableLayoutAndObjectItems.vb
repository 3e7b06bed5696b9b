' Declares, as one part of the editor form, the ribbon items for table layout (split, autofit
' modes, cell alignment, table options) and for floating-object formatting (fill, outline colour
' and weight, text wrapping, alignment). Each is a Friend WithEvents field, so the class can bind
' its events with Handles clauses, and assigning a new instance to a field moves those handlers
' onto that instance. The fields hold Nothing until assigned, so code that touches one earlier
' throws a NullReferenceException. Every partial declaration of this class must agree on the
' XtraForm base, and NotInheritable bars any subclass.
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SplitTableItem As DevExpress.XtraRichEdit.UI.SplitTableItem
    ''' <summary>
    ''' The three autofit modes and the fixed column width option are separate fields, so each item
    ''' raises and handles its own events.
    ''' </summary>
    Friend WithEvents ToggleTableAutoFitItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem
    Friend WithEvents ToggleTableAutoFitContentsItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem
    Friend WithEvents ToggleTableAutoFitWindowItem As DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem
    Friend WithEvents ToggleTableFixedColumnWidthItem As DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem
    ''' <summary>
    ''' Nine alignment toggles cover every pairing of three vertical positions (top, middle, bottom)
    ''' with three horizontal ones (left, center, right): 3 × 3 = 9, declared column by column with
    ''' left first.
    ''' </summary>
    Friend WithEvents ToggleTableCellsTopLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopLeftAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem
    Friend WithEvents ToggleTableCellsBottomLeftAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem
    Friend WithEvents ToggleTableCellsTopCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopCenterAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem
    Friend WithEvents ToggleTableCellsBottomCenterAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem
    Friend WithEvents ToggleTableCellsTopRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopRightAlignmentItem
    Friend WithEvents ToggleTableCellsMiddleRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem
    Friend WithEvents ToggleTableCellsBottomRightAlignmentItem As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem
    Friend WithEvents ShowTableOptionsFormItem As DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem
    Friend WithEvents ChangeFloatingObjectFillColorItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem
    Friend WithEvents ChangeFloatingObjectOutlineColorItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem
    Friend WithEvents ChangeFloatingObjectOutlineWeightItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem
    ''' <summary>
    ''' Unlike the items around it, this field's type comes from the Forms.Design namespace rather
    ''' than UI; as a repository item it holds editor settings rather than standing as a ribbon item
    ''' itself.
    ''' </summary>
    Friend WithEvents RepositoryItemFloatingObjectOutlineWeight As DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight
    ''' <summary>
    ''' This change item and the alignment one below are each followed by their Set items: six wrap
    ''' types here, then two alignment positions.
    ''' </summary>
    Friend WithEvents ChangeFloatingObjectTextWrapTypeItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem
    Friend WithEvents SetFloatingObjectSquareTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTightTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem
    Friend WithEvents SetFloatingObjectThroughTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem
    Friend WithEvents SetFloatingObjectTopAndBottomTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopAndBottomTextWrapTypeItem
    Friend WithEvents SetFloatingObjectBehindTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem
    Friend WithEvents SetFloatingObjectInFrontOfTextWrapTypeItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem
    Friend WithEvents ChangeFloatingObjectAlignmentItem As DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem
    Friend WithEvents SetFloatingObjectTopLeftAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem
    Friend WithEvents SetFloatingObjectTopCenterAlignmentItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem
End Class
