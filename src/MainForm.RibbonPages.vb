' Holds the form's tabbed MDI manager, a status strip with three labels, and a ribbon with its
' pages, groups and command items, all as Friend WithEvents fields.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class MainForm
    Inherits XtraForm

    ''' <summary>
    ''' With WithEvents, any method of this class can handle these objects' events through a Handles
    ''' clause. Assigning a new object to a field moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents TabbedMdiManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabelPrimary As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelSecondary As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabelTertiary As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' Each field is Nothing until something assigns it, so reading a member before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents MainRibbon As DevExpress.XtraBars.Ribbon.RibbonControl

    Friend WithEvents NewDocumentItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenDocumentItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FilePageCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents HomePage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ViewPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents SaveItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolsPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ClipboardGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ExportPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents PrintGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ViewGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PrintItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExitItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolsGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RecentFilesList As DevExpress.XtraBars.BarListItem
    Friend WithEvents OptionsItem As DevExpress.XtraBars.BarButtonItem
End Class
