' Holds MainForm's ribbon controls as WithEvents fields: one page, two page groups, ten buttons,
' an edit item, a button-edit repository item, and the skin and skin-palette galleries, so
' handlers elsewhere in the partial class can bind to their events with Handles clauses.
Imports system.ServiceModel
Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "INITS"
    Friend WithEvents EighthButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SixthButtonItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RepositoryItemButtonEdit holds only editor settings and events, and it shows nothing until
    ''' a BarEditItem or other host uses it as its editor.
    ''' </summary>
    Friend WithEvents ButtonEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents FifthButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ThirdButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SeventhButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SecondButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents FirstPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents FirstPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents NinthButtonItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' This gallery lists the palettes of the active skin, so its entries change whenever
    ''' SkinGalleryItem switches skins.
    ''' </summary>
    Friend WithEvents PaletteGalleryItem As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents SkinGalleryItem As DevExpress.XtraBars.SkinRibbonGalleryBarItem
    Friend WithEvents FourthButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TenthButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FirstButtonItem As DevExpress.XtraBars.BarButtonItem
#End Region

End Class
