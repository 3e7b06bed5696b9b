Partial Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TopRightAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem
    Friend WithEvents MiddleLeftAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem
    Friend WithEvents MiddleCenterAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem
    Friend WithEvents MiddleRightAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem
    Friend WithEvents BottomLeftAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem
    Friend WithEvents BottomCenterAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem
    Friend WithEvents BottomRightAlignItem As DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem
    Friend WithEvents BringForwardMenu As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem
    Friend WithEvents BringForwardCommand As DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem
    Friend WithEvents BringToFrontCommand As DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem
    Friend WithEvents BringInFrontOfTextCommand As DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem
    Friend WithEvents SendBackwardMenu As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem
    Friend WithEvents SendBackwardCommand As DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem
    Friend WithEvents SendToBackCommand As DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem
    Friend WithEvents SendBehindTextCommand As DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem
    Friend WithEvents HeaderFooterCategory As DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory
    Friend WithEvents HeaderFooterDesignPage As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage
    Friend WithEvents HeaderFooterNavigationGroup As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignNavigationRibbonPageGroup
    Friend WithEvents HeaderFooterOptionsGroup As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignOptionsRibbonPageGroup
    Friend WithEvents HeaderFooterCloseGroup As DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignCloseRibbonPageGroup
    Friend WithEvents TableToolsCategory As DevExpress.XtraRichEdit.UI.TableToolsRibbonPageCategory
    Friend WithEvents TableDesignPage As DevExpress.XtraRichEdit.UI.TableDesignRibbonPage
    Friend WithEvents TableStyleOptionsGroup As DevExpress.XtraRichEdit.UI.TableStyleOptionsRibbonPageGroup
    Friend WithEvents TableStylesGroup As DevExpress.XtraRichEdit.UI.TableStylesRibbonPageGroup
    Friend WithEvents TableDrawBordersGroup As DevExpress.XtraRichEdit.UI.TableDrawBordersRibbonPageGroup
    Friend WithEvents TableLayoutPage As DevExpress.XtraRichEdit.UI.TableLayoutRibbonPage
    Friend WithEvents TableTableGroup As DevExpress.XtraRichEdit.UI.TableTableRibbonPageGroup
    Friend WithEvents TableRowsAndColumnsGroup As DevExpress.XtraRichEdit.UI.TableRowsAndColumnsRibbonPageGroup
    Friend WithEvents TableMergeGroup As DevExpress.XtraRichEdit.UI.TableMergeRibbonPageGroup
End Class
