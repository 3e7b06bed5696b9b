' Partial part of the main ribbon form that declares ribbon, gallery and grid control fields, and
' a startup routine that enables or disables the ribbon from stored data and then hands a
' one-entry string array to SyncGalleryItems.
Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DevelopmentLevelButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SiteQuickAccessEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SiteQuickMenuEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ToolButtonTwentyFour As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtyOne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtyTwo As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Shadows hides the inherited Form.HelpButton property, so references through MainForm reach
    ''' this ribbon button instead.
    ''' </summary>
    Friend Shadows WithEvents HelpButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtyThree As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtyFour As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolsPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents HelpPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ToolButtonThirtyFive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TipGalleryDropDown As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents ToolButtonThirtySix As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtySeven As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolButtonThirtyEight As DevExpress.XtraBars.BarButtonItem

    Private Sub ApplyStartupSettings()
        ' Any nonzero stored integer enables the ribbon; zero disables it.
        RoleMatrices.SetEnabled(MainRibbon, EmbeddedData.ReadInt32(2176) <> 0)
        Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(2180))
        ' The stored index must fall inside the array length read above, or this assignment throws
        ' IndexOutOfRangeException.
        args(EmbeddedData.ReadInt32(2184)) = ResourceStrings2.GetString2(17414)
        ' Slots other than the one just set are passed on exactly as CreateArray returned them.
        SyncGalleryItems(args)
    End Sub
End Class
