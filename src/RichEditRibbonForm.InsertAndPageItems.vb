' Holds references to DevExpress rich-edit ribbon command items for paragraph spacing, paragraph
' shading, styles, find and replace, inserting content, headers, footers, page fields and section
' page layout. Each is a Friend WithEvents field, so code in the same assembly can reach it, and
' any Handles clause on it follows whatever item the field currently holds. A field is Nothing
' until an item is assigned to it.
Partial NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new item detaches the Handles-bound
    ''' handlers from the old item and attaches them to the new one, while assigning Nothing only
    ''' detaches them.
    ''' </summary>
    Friend WithEvents AddSpacingBeforeParagraph As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBeforeParagraph As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfterParagraph As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfterParagraph As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ChangeParagraphBackColor As DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem
    Friend WithEvents GalleryChangeStyle As DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem
    Friend WithEvents Find As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem As DevExpress.XtraRichEdit.UI.ReplaceItem
    ''' <summary>
    ''' The declared type is InsertPageBreakItem2, so only that type or one derived from it can be
    ''' assigned here.
    ''' </summary>
    Friend WithEvents InsertPageBreak As DevExpress.XtraRichEdit.UI.InsertPageBreakItem2
    Friend WithEvents InsertTable As DevExpress.XtraRichEdit.UI.InsertTableItem
    Friend WithEvents InsertPicture As DevExpress.XtraRichEdit.UI.InsertPictureItem
    Friend WithEvents InsertFloatingPicture As DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem
    Friend WithEvents InsertBookmark As DevExpress.XtraRichEdit.UI.InsertBookmarkItem
    Friend WithEvents InsertHyperlink As DevExpress.XtraRichEdit.UI.InsertHyperlinkItem
    Friend WithEvents EditPageHeader As DevExpress.XtraRichEdit.UI.EditPageHeaderItem
    Friend WithEvents EditPageFooter As DevExpress.XtraRichEdit.UI.EditPageFooterItem
    Friend WithEvents InsertPageNumber As DevExpress.XtraRichEdit.UI.InsertPageNumberItem
    Friend WithEvents InsertPageCount As DevExpress.XtraRichEdit.UI.InsertPageCountItem
    Friend WithEvents InsertTextBox As DevExpress.XtraRichEdit.UI.InsertTextBoxItem
    Friend WithEvents InsertSymbol As DevExpress.XtraRichEdit.UI.InsertSymbolItem
    ''' <summary>
    ''' A Handles clause must name the exact field, so renaming any of these margin, orientation or
    ''' paper declarations needs the same rename in every clause that uses it.
    ''' </summary>
    Friend WithEvents ChangeSectionPageMargins As DevExpress.XtraRichEdit.UI.ChangeSectionPageMarginsItem
    Friend WithEvents SetNormalSectionPageMargins As DevExpress.XtraRichEdit.UI.SetNormalSectionPageMarginsItem
    Friend WithEvents SetNarrowSectionPageMargins As DevExpress.XtraRichEdit.UI.SetNarrowSectionPageMarginsItem
    Friend WithEvents SetModerateSectionPageMargins As DevExpress.XtraRichEdit.UI.SetModerateSectionPageMarginsItem
    Friend WithEvents SetWideSectionPageMargins As DevExpress.XtraRichEdit.UI.SetWideSectionPageMarginsItem
    Friend WithEvents ShowPageMarginsSetupForm As DevExpress.XtraRichEdit.UI.ShowPageMarginsSetupFormItem
    Friend WithEvents ChangeSectionPageOrientation As DevExpress.XtraRichEdit.UI.ChangeSectionPageOrientationItem
    Friend WithEvents SetPortraitPageOrientation As DevExpress.XtraRichEdit.UI.SetPortraitPageOrientationItem
    Friend WithEvents SetLandscapePageOrientation As DevExpress.XtraRichEdit.UI.SetLandscapePageOrientationItem
    Friend WithEvents ChangeSectionPaperKind As DevExpress.XtraRichEdit.UI.ChangeSectionPaperKindItem
End Class
