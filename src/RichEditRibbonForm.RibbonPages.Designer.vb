Partial Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TableCellSizeGroup As DevExpress.XtraRichEdit.UI.TableCellSizeRibbonPageGroup
    Friend WithEvents EditingGroup As DevExpress.XtraRichEdit.UI.EditingRibbonPageGroup
    Friend WithEvents InfoGroup As DevExpress.XtraRichEdit.UI.InfoRibbonPageGroup
    Friend WithEvents TableAlignmentGroup As DevExpress.XtraRichEdit.UI.TableAlignmentRibbonPageGroup
    Friend WithEvents PictureToolsCategory As DevExpress.XtraRichEdit.UI.FloatingPictureToolsRibbonPageCategory
    Friend WithEvents PictureFormatPage As DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage
    Friend WithEvents PictureShapeStylesGroup As DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup
    Friend WithEvents PictureArrangeGroup As DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup
    Friend WithEvents FilePage As DevExpress.XtraRichEdit.UI.FileRibbonPage
    Friend WithEvents CommonGroup As DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup
    Friend WithEvents HomePage As DevExpress.XtraRichEdit.UI.HomeRibbonPage
    Friend WithEvents ClipboardGroup As DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontGroup As DevExpress.XtraRichEdit.UI.FontRibbonPageGroup
    Friend WithEvents ParagraphGroup As DevExpress.XtraRichEdit.UI.ParagraphRibbonPageGroup
    Friend WithEvents StylesGroup As DevExpress.XtraRichEdit.UI.StylesRibbonPageGroup
    Friend WithEvents InsertPage As DevExpress.XtraRichEdit.UI.InsertRibbonPage
    Friend WithEvents PagesGroup As DevExpress.XtraRichEdit.UI.PagesRibbonPageGroup
    Friend WithEvents TablesGroup As DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsGroup As DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup
    Friend WithEvents LinksGroup As DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup
    Friend WithEvents HeaderFooterGroup As DevExpress.XtraRichEdit.UI.HeaderFooterRibbonPageGroup
    Friend WithEvents TextGroup As DevExpress.XtraRichEdit.UI.TextRibbonPageGroup
    Friend WithEvents SymbolsGroup As DevExpress.XtraRichEdit.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutPage As DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupGroup As DevExpress.XtraRichEdit.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageBackgroundGroup As DevExpress.XtraRichEdit.UI.PageBackgroundRibbonPageGroup
    Friend WithEvents ReferencesPage As DevExpress.XtraRichEdit.UI.ReferencesRibbonPage
    Friend WithEvents TableOfContentsGroup As DevExpress.XtraRichEdit.UI.TableOfContentsRibbonPageGroup
    Friend WithEvents CaptionsGroup As DevExpress.XtraRichEdit.UI.CaptionsRibbonPageGroup

End Class
