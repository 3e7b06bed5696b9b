' Declares, as Friend WithEvents fields on an XtraForm, the DevExpress rich-edit ribbon items for
' heading levels, captions, tables of figures, merge fields, proofing, protection and comments.
' Other code in the assembly can reach these items, and Visual Basic Handles clauses can bind to
' their events. Each field is Nothing until assigned. Assigning a new item moves any Handles-bound
' handlers from the old instance to the new one.
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These three fields share one item type but hold separate references, so a Handles clause
    ''' reacts only to the field it names.
    ''' </summary>
    Friend WithEvents ParagraphHeadingLevel As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem

    Friend WithEvents ParagraphHeadingLevelAlt As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem

    Friend WithEvents ParagraphHeadingLevelOutline As DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem

    Friend WithEvents CaptionPlaceholder As DevExpress.XtraRichEdit.UI.InsertCaptionPlaceholderItem

    ''' <summary>
    ''' The figures, tables and equations caption items are distinct types, so one handler cannot
    ''' cover all three through a single field.
    ''' </summary>
    Friend WithEvents FiguresCaption As DevExpress.XtraRichEdit.UI.InsertFiguresCaptionItems

    Friend WithEvents TablesCaption As DevExpress.XtraRichEdit.UI.InsertTablesCaptionItems

    Friend WithEvents EquationsCaption As DevExpress.XtraRichEdit.UI.InsertEquationsCaptionItems

    Friend WithEvents TableOfFiguresPlaceholder As DevExpress.XtraRichEdit.UI.InsertTableOfFiguresPlaceholderItem

    Friend WithEvents TableOfFigures As DevExpress.XtraRichEdit.UI.InsertTableOfFiguresItems

    Friend WithEvents TableOfTables As DevExpress.XtraRichEdit.UI.InsertTableOfTablesItems

    Friend WithEvents TableOfEquations As DevExpress.XtraRichEdit.UI.InsertTableOfEquationsItems

    Friend WithEvents UpdateTableOfFigures As DevExpress.XtraRichEdit.UI.UpdateTableOfFiguresItem

    Friend WithEvents MergeField As DevExpress.XtraRichEdit.UI.InsertMergeFieldItem

    Friend WithEvents ShowAllFieldCodes As DevExpress.XtraRichEdit.UI.ShowAllFieldCodesItem

    Friend WithEvents ShowAllFieldResults As DevExpress.XtraRichEdit.UI.ShowAllFieldResultsItem

    Friend WithEvents ToggleViewMergedData As DevExpress.XtraRichEdit.UI.ToggleViewMergedDataItem

    Friend WithEvents CheckSpelling As DevExpress.XtraRichEdit.UI.CheckSpellingItem

    Friend WithEvents ChangeLanguage As DevExpress.XtraRichEdit.UI.ChangeLanguageItem

    ''' <summary>
    ''' Protect, range-permission and unprotect items are independent fields, and nothing here links
    ''' their states.
    ''' </summary>
    Friend WithEvents ProtectDocument As DevExpress.XtraRichEdit.UI.ProtectDocumentItem

    Friend WithEvents ChangeRangeEditingPermissions As DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem

    Friend WithEvents UnprotectDocument As DevExpress.XtraRichEdit.UI.UnprotectDocumentItem

    Friend WithEvents NewComment As DevExpress.XtraRichEdit.UI.NewCommentItem

    ''' <summary>
    ''' The four delete-comment fields each raise their own events, so a handler bound to one never
    ''' fires for the others.
    ''' </summary>
    Friend WithEvents DeleteComments As DevExpress.XtraRichEdit.UI.DeleteCommentsItem

    Friend WithEvents DeleteOneComment As DevExpress.XtraRichEdit.UI.DeleteOneCommentItem

    Friend WithEvents DeleteAllCommentsShown As DevExpress.XtraRichEdit.UI.DeleteAllCommentsShownItem

    Friend WithEvents DeleteAllComments As DevExpress.XtraRichEdit.UI.DeleteAllCommentsItem

    Friend WithEvents PreviousComment As DevExpress.XtraRichEdit.UI.PreviousCommentItem

    Friend WithEvents NextComment As DevExpress.XtraRichEdit.UI.NextCommentItem

    Friend WithEvents ChangeComment As DevExpress.XtraRichEdit.UI.ChangeCommentItem

    Friend WithEvents Reviewers As DevExpress.XtraRichEdit.UI.ReviewersItem

End Class
