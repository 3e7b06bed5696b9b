Partial Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ChangeSectionColumns As DevExpress.XtraRichEdit.UI.ChangeSectionColumnsItem
    Friend WithEvents SetSectionOneColumn As DevExpress.XtraRichEdit.UI.SetSectionOneColumnItem
    Friend WithEvents SetSectionTwoColumns As DevExpress.XtraRichEdit.UI.SetSectionTwoColumnsItem
    Friend WithEvents SetSectionThreeColumns As DevExpress.XtraRichEdit.UI.SetSectionThreeColumnsItem
    Friend WithEvents ShowColumnsSetupForm As DevExpress.XtraRichEdit.UI.ShowColumnsSetupFormItem
    Friend WithEvents InsertBreak As DevExpress.XtraRichEdit.UI.InsertBreakItem
    Friend WithEvents InsertPageBreak2 As DevExpress.XtraRichEdit.UI.InsertPageBreakItem
    Friend WithEvents InsertColumnBreak As DevExpress.XtraRichEdit.UI.InsertColumnBreakItem
    Friend WithEvents InsertSectionBreakNextPage As DevExpress.XtraRichEdit.UI.InsertSectionBreakNextPageItem
    Friend WithEvents InsertSectionBreakEvenPage As DevExpress.XtraRichEdit.UI.InsertSectionBreakEvenPageItem
    Friend WithEvents InsertSectionBreakOddPage As DevExpress.XtraRichEdit.UI.InsertSectionBreakOddPageItem
    Friend WithEvents ChangeSectionLineNumbering As DevExpress.XtraRichEdit.UI.ChangeSectionLineNumberingItem
    Friend WithEvents SetSectionLineNumberingNone As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingNoneItem
    Friend WithEvents SetSectionLineNumberingContinuous As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingContinuousItem
    Friend WithEvents SetSectionLineNumberingRestartNewPage As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewPageItem
    Friend WithEvents SetSectionLineNumberingRestartNewSection As DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewSectionItem
    Friend WithEvents ToggleParagraphSuppressLineNumbers As DevExpress.XtraRichEdit.UI.ToggleParagraphSuppressLineNumbersItem
    Friend WithEvents ShowLineNumberingForm As DevExpress.XtraRichEdit.UI.ShowLineNumberingFormItem
    Friend WithEvents ChangePageColor As DevExpress.XtraRichEdit.UI.ChangePageColorItem
    Friend WithEvents InsertTableOfContents As DevExpress.XtraRichEdit.UI.InsertTableOfContentsItem
    Friend WithEvents UpdateTableOfContents As DevExpress.XtraRichEdit.UI.UpdateTableOfContentsItem
    Friend WithEvents AddParagraphsToTableOfContent As DevExpress.XtraRichEdit.UI.AddParagraphsToTableOfContentItem
    Friend WithEvents ParagraphHeadingLevelFirstItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelSecondItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelThirdItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelFourthItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelFifthItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelSixthItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
    Friend WithEvents ParagraphHeadingLevelSeventhItem As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem
End Class
