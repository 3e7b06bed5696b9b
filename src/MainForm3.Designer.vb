Imports DevExpress.XtraBars

Partial NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Components As System.ComponentModel.IContainer
    Private CurrentState As AccessMode
    Private SelectedLabel As String

    Public Sub New(mode As AccessMode, caption As String)
        Me.InitializeComponent()
        InstanceHolder862.Invoke(Me.MainDockPanel, StringTable.GetString(451197))

        CurrentState = mode
        Select Case CInt(CurrentState) - EmbeddedData.ReadInt32(123736)
            Case 0, 4, 5
            Case Else
                ProtectedHolder125.SetVisible(Me.MainDockPanel, EmbeddedData.ReadInt32(123740) <> 0)
        End Select
        InstanceHolder862.Invoke(Me.MainDockPanel, "")
        SlotHolder008.Invoke(Me, caption)
        SelectedLabel = TextFormatter.Execute(SharedInstanceHolder040.Invoke(Me), InstanceHolder02.Execute(CInt(CurrentState)), ExportContext.AuthCredentials.Current)

        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384543), StringTable.GetString(381831), StringTable.GetString(273530), Me.ReportsSubItem, EmbeddedData.ReadInt32(123744) <> 0, EmbeddedData.ReadInt32(123748) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384588), StringTable.GetString(384631), StringTable.GetString(270743), Me.ReportsSubItem, EmbeddedData.ReadInt32(123752) <> 0, EmbeddedData.ReadInt32(123756) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384670), StringTable.GetString(262636), StringTable.GetString(274961), Me.ReportsSubItem, EmbeddedData.ReadInt32(123760) <> 0, EmbeddedData.ReadInt32(123764) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384701), StringTable.GetString(384746), StringTable.GetString(274922), Me.ReportsSubItem, EmbeddedData.ReadInt32(123768) <> 0, EmbeddedData.ReadInt32(123772) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384813), StringTable.GetString(384854), StringTable.GetString(22836), Me.ReportsSubItem, EmbeddedData.ReadInt32(123776) <> 0, EmbeddedData.ReadInt32(123780) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384937), StringTable.GetString(384968), StringTable.GetString(269592), Me.ReportsSubItem, EmbeddedData.ReadInt32(123784) <> 0, EmbeddedData.ReadInt32(123788) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(384997), StringTable.GetString(385030), StringTable.GetString(385071), Me.ReportsSubItem, EmbeddedData.ReadInt32(123792) <> 0, EmbeddedData.ReadInt32(123796) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385096), StringTable.GetString(385127), StringTable.GetString(385186), Me.ReportsSubItem, EmbeddedData.ReadInt32(123800) <> 0, EmbeddedData.ReadInt32(123804) <> 0, PictureHolder97.Picture)
        Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385211), StringTable.GetString(385250), StringTable.GetString(385321), Me.ReportsSubItem, EmbeddedData.ReadInt32(123808) <> 0, EmbeddedData.ReadInt32(123812) <> 0, PictureHolder97.Picture)
        Dim subItem As BarSubItem = BarSubItemCaster.ToBarSubItem(Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385332), StringTable.GetString(385347), StringTable.GetString(9196), Nothing, EmbeddedData.ReadInt32(123816) <> 0, EmbeddedData.ReadInt32(123820) <> 0, AppResources.new_32x32))

        Dim isAllowed As Boolean = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123824), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123828), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385356), StringTable.GetString(385383), StringTable.GetString(383649), subItem, EmbeddedData.ReadInt32(123832) <> 0, EmbeddedData.ReadInt32(123836) <> 0, InstanceHolder702.Invoke(Me.ExportIcon1))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123840), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123844), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385406), StringTable.GetString(385449), StringTable.GetString(383670), subItem, EmbeddedData.ReadInt32(123848) <> 0, EmbeddedData.ReadInt32(123852) <> 0, InstanceHolder702.Invoke(Me.ExportIcon2))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123856), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123860), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385492), StringTable.GetString(385517), StringTable.GetString(383707), subItem, EmbeddedData.ReadInt32(123864) <> 0, EmbeddedData.ReadInt32(123868) <> 0, InstanceHolder702.Invoke(Me.ExportIcon3))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123872), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123876), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385564), StringTable.GetString(385587), StringTable.GetString(383760), subItem, EmbeddedData.ReadInt32(123880) <> 0, EmbeddedData.ReadInt32(123884) <> 0, InstanceHolder702.Invoke(Me.ExportIcon4))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123888), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123892), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385622), StringTable.GetString(385643), StringTable.GetString(383745), subItem, EmbeddedData.ReadInt32(123896) <> 0, EmbeddedData.ReadInt32(123900) <> 0, InstanceHolder702.Invoke(Me.ExportIcon5))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123904), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123908), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(385660), StringTable.GetString(385689), StringTable.GetString(383777), subItem, EmbeddedData.ReadInt32(123912) <> 0, EmbeddedData.ReadInt32(123916) <> 0, InstanceHolder702.Invoke(Me.ExportIcon6))
        End If
        isAllowed = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123920), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123924), ExportContext.IconKind))
        If isAllowed Then
            Me.AddMenuItem(Me.ActionsPopupMenu, StringTable.GetString(334286), StringTable.GetString(346313), StringTable.GetString(383726), subItem, EmbeddedData.ReadInt32(123928) <> 0, EmbeddedData.ReadInt32(123932) <> 0, AppResources.tableofcontent_32x32)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            Dim shouldDispose As Integer
            If disposing AndAlso Components IsNot Nothing Then
                shouldDispose = EmbeddedData.ReadInt32(114348)
            Else
                shouldDispose = EmbeddedData.ReadInt32(114344)
            End If
            If (shouldDispose And &HFF) <> 0 Then
                TypeHolder16.Invoke(Components)
            End If
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, disposing)
            Throw
        End Try
    End Sub

    Friend WithEvents mainDockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents mainAccordion As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents mainView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents selectorEdit As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents menuBarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents ActionsPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents menuGroup As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents ReportsSubItem, recordsSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents primaryBarItem, secondaryBarItem, ExportIcon1, ExportIcon2, ExportIcon3, ExportIcon4, ExportIcon5, ExportIcon6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents moduleBarItem1, moduleBarItem2, moduleBarItem3, moduleBarItem4, moduleBarItem5, moduleBarItem6, moduleBarItem7, moduleBarItem8, moduleBarItem9, moduleBarItem10, moduleBarItem11, moduleBarItem12, moduleBarItem13, moduleBarItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents moduleElement1, moduleElement2, moduleElement3, moduleElement4, moduleElement5, moduleElement6, moduleElement7, moduleElement8, moduleElement9, moduleElement10, moduleElement11, moduleElement12, moduleElement13, moduleElement14, moduleElement15, moduleElement16, moduleElement17 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents dockPanelsMenu, optionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents panelMenuItem01, panelMenuItem02, panelMenuItem03, panelMenuItem04, panelMenuItem05, panelMenuItem06, panelMenuItem07, panelMenuItem08, panelMenuItem09, panelMenuItem10, panelMenuItem11, panelMenuItem12, panelMenuItem13, panelMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panel01, panel02, panel03, panel04, panel05, panel06, panel07, panel08, panel09, panel10, panel11, panel12, panel13, panel14 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents menuOption1, menuOption2, menuOption3, menuOption4, menuOption5, menuOption6, menuOption7, menuOption8, menuOption9, menuOption10, menuOption11, menuOption12, menuOption13, menuTarget1, menuTarget2, menuTarget3, menuTarget4, menuTarget5, menuTarget6, menuTarget7, menuTarget8, menuTarget9, menuTarget10, menuTarget11, menuTarget12, menuTarget13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents groupsGrid, filtersGrid, lookupGrid, sortsGrid, columnsGrid, summaryGrid, exportGrid, totalsGrid, recordsGrid, alternateGrid, datedGrid, archiveGrid, modeGrid, stateGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents verticalGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents exportLookup, exportResultGrid As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents recordsView, printView, previewSourceView, savedView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents documentHost As DevExpress.XtraEditors.PanelControl
    Friend WithEvents documentTabs As DevExpress.XtraTab.XtraTabControl
    Private groupsElement, filtersElement, lookupElement, verticalElement, sortsElement, columnsElement, summaryElement, exportElement, totalsElement, recordsElement, alternateElement, datedElement, archiveElement, modeElement, stateElement, dataSourceElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Private contextMenu, itemPopupMenu, gridContextMenu As DevExpress.XtraBars.PopupMenu
    Private actionsSubMenu As DevExpress.XtraBars.BarSubItem
    Private reportGrid, printResultGrid, previewResultGrid As DevExpress.XtraGrid.GridControl
    Private reportGridView, masterGridView, ownerView, primaryAccessTarget, secondaryAccessTarget As DevExpress.XtraGrid.Views.Grid.GridView
    Private modeRadioGroup, DocDonHang As DevExpress.XtraBars.Docking.DockPanel
    Private targetEdit As DevExpress.XtraBars.Docking.DockManager
    Private AccordionControl As DevExpress.XtraBars.Navigation.AccordionControl

    Private Sub InitializeComponent()
        Me.Components = New System.ComponentModel.Container()
        Me.mainDockManager = New DevExpress.XtraBars.Docking.DockManager(Me.Components) With {.Form = Me}
        Me.MainDockPanel = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "MainDockPanel", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Left, .Width = 250}
        Me.mainAccordion = New DevExpress.XtraBars.Navigation.AccordionControl() With {.Dock = DockStyle.Fill}
        Me.mainDockManager.RootPanels.Add(Me.MainDockPanel)
        Me.MainGrid = New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
        Me.mainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DetailView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.MainGrid.MainView = Me.mainView
        Me.MainGrid.ViewCollection.Add(Me.DetailView)
        Me.selectorEdit = New DevExpress.XtraEditors.CheckedComboBoxEdit() With {.Dock = DockStyle.Top}
        Me.MainDockPanel.Controls.Add(Me.MainGrid)
        Me.MainDockPanel.Controls.Add(Me.selectorEdit)
        Me.CmdYazdir = New DevExpress.XtraEditors.SimpleButton() With {.Name = "CmdYazdir", .Dock = DockStyle.Bottom}
        Me.MainDockPanel.Controls.Add(Me.CmdYazdir)
        Me.menuBarManager = New DevExpress.XtraBars.BarManager(Me.Components) With {.Form = Me}
        Me.menuGroup = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.Components) With {.Manager = Me.menuBarManager}
        Me.ActionsPopupMenu = Me.menuGroup
        Me.ReportsSubItem = New DevExpress.XtraBars.BarSubItem() With {.Name = "ReportsSubItem", .Caption = "Raporlar"}
        Me.recordsSubMenu = New DevExpress.XtraBars.BarSubItem() With {.Name = "recordsSubMenu"}
        Me.primaryBarItem = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Yeni"}
        Me.secondaryBarItem = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Düzenle"}
        Me.ExportIcon1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportIcon2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportIcon3 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportIcon4 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportIcon5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportIcon6 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.moduleBarItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionsPopupMenu.AddItems(New DevExpress.XtraBars.BarItem() {Me.ReportsSubItem, Me.recordsSubMenu, Me.primaryBarItem, Me.secondaryBarItem, Me.moduleBarItem1, Me.moduleBarItem2, Me.moduleBarItem3, Me.moduleBarItem4, Me.moduleBarItem5, Me.moduleBarItem6, Me.moduleBarItem7, Me.moduleBarItem8, Me.moduleBarItem9, Me.moduleBarItem10, Me.moduleBarItem11, Me.moduleBarItem12, Me.moduleBarItem13, Me.moduleBarItem14})
        Me.menuBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ReportsSubItem, Me.recordsSubMenu, Me.primaryBarItem, Me.secondaryBarItem, Me.moduleBarItem1, Me.moduleBarItem2, Me.moduleBarItem3, Me.moduleBarItem4, Me.moduleBarItem5, Me.moduleBarItem6, Me.moduleBarItem7, Me.moduleBarItem8, Me.moduleBarItem9, Me.moduleBarItem10, Me.moduleBarItem11, Me.moduleBarItem12, Me.moduleBarItem13, Me.moduleBarItem14})
        Me.dockPanelsMenu = New System.Windows.Forms.ContextMenuStrip(Me.Components)
        Me.optionsMenu = New System.Windows.Forms.ContextMenuStrip(Me.Components)
        Me.panel01 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel01", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem01 = New System.Windows.Forms.ToolStripMenuItem("panel01") With {.CheckOnClick = True}
        Me.panel02 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel02", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem02 = New System.Windows.Forms.ToolStripMenuItem("panel02") With {.CheckOnClick = True}
        Me.panel03 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel03", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem03 = New System.Windows.Forms.ToolStripMenuItem("panel03") With {.CheckOnClick = True}
        Me.panel04 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel04", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem04 = New System.Windows.Forms.ToolStripMenuItem("panel04") With {.CheckOnClick = True}
        Me.panel05 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel05", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem05 = New System.Windows.Forms.ToolStripMenuItem("panel05") With {.CheckOnClick = True}
        Me.panel06 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel06", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem06 = New System.Windows.Forms.ToolStripMenuItem("panel06") With {.CheckOnClick = True}
        Me.panel07 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel07", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem07 = New System.Windows.Forms.ToolStripMenuItem("panel07") With {.CheckOnClick = True}
        Me.panel08 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel08", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem08 = New System.Windows.Forms.ToolStripMenuItem("panel08") With {.CheckOnClick = True}
        Me.panel09 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel09", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem09 = New System.Windows.Forms.ToolStripMenuItem("panel09") With {.CheckOnClick = True}
        Me.panel10 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel10", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem10 = New System.Windows.Forms.ToolStripMenuItem("panel10") With {.CheckOnClick = True}
        Me.panel11 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel11", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem11 = New System.Windows.Forms.ToolStripMenuItem("panel11") With {.CheckOnClick = True}
        Me.panel12 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel12", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem12 = New System.Windows.Forms.ToolStripMenuItem("panel12") With {.CheckOnClick = True}
        Me.panel13 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel13", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem13 = New System.Windows.Forms.ToolStripMenuItem("panel13") With {.CheckOnClick = True}
        Me.panel14 = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "panel14", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right}
        Me.panelMenuItem14 = New System.Windows.Forms.ToolStripMenuItem("panel14") With {.CheckOnClick = True}
        Me.mainDockManager.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panel01, Me.panel02, Me.panel03, Me.panel04, Me.panel05, Me.panel06, Me.panel07, Me.panel08, Me.panel09, Me.panel10, Me.panel11, Me.panel12, Me.panel13, Me.panel14})
        Me.dockPanelsMenu.Items.AddRange(New ToolStripItem() {Me.panelMenuItem01, Me.panelMenuItem02, Me.panelMenuItem03, Me.panelMenuItem04, Me.panelMenuItem05, Me.panelMenuItem06, Me.panelMenuItem07, Me.panelMenuItem08, Me.panelMenuItem09, Me.panelMenuItem10, Me.panelMenuItem11, Me.panelMenuItem12, Me.panelMenuItem13, Me.panelMenuItem14})
        Me.menuOption1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget1 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption1)
        Me.menuOption2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget2 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption2)
        Me.menuOption3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget3 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption3)
        Me.menuOption4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget4 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption4)
        Me.menuOption5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget5 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption5)
        Me.menuOption6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget6 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption6)
        Me.menuOption7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget7 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption7)
        Me.menuOption8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget8 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption8)
        Me.menuOption9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget9 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption9)
        Me.menuOption10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget10 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption10)
        Me.menuOption11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget11 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption11)
        Me.menuOption12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget12 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption12)
        Me.menuOption13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTarget13 = New System.Windows.Forms.ToolStripMenuItem("", Nothing, Me.menuOption13)
        Me.optionsMenu.Items.AddRange(New ToolStripItem() {Me.menuTarget1, Me.menuTarget2, Me.menuTarget3, Me.menuTarget4, Me.menuTarget5, Me.menuTarget6, Me.menuTarget7, Me.menuTarget8, Me.menuTarget9, Me.menuTarget10, Me.menuTarget11, Me.menuTarget12, Me.menuTarget13})
        Me.moduleElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement1"}
        Me.moduleElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement2"}
        Me.moduleElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement3"}
        Me.moduleElement4 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement4"}
        Me.moduleElement5 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement5"}
        Me.moduleElement6 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement6"}
        Me.moduleElement7 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement7"}
        Me.moduleElement8 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement8"}
        Me.moduleElement9 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement9"}
        Me.moduleElement10 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement10"}
        Me.moduleElement11 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement11"}
        Me.moduleElement12 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement12"}
        Me.moduleElement13 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement13"}
        Me.moduleElement14 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement14"}
        Me.moduleElement15 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement15"}
        Me.moduleElement16 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement16"}
        Me.moduleElement17 = New DevExpress.XtraBars.Navigation.AccordionControlElement(DevExpress.XtraBars.Navigation.ElementStyle.Item) With {.Name = "moduleElement17"}
        Me.mainAccordion.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.moduleElement1, Me.moduleElement2, Me.moduleElement3, Me.moduleElement4, Me.moduleElement5, Me.moduleElement6, Me.moduleElement7, Me.moduleElement8, Me.moduleElement9, Me.moduleElement10, Me.moduleElement11, Me.moduleElement12, Me.moduleElement13, Me.moduleElement14, Me.moduleElement15, Me.moduleElement16, Me.moduleElement17})
        Me.groupsElement = Me.moduleElement1
        Me.filtersElement = Me.moduleElement2
        Me.lookupElement = Me.moduleElement3
        Me.verticalElement = Me.moduleElement4
        Me.sortsElement = Me.moduleElement5
        Me.columnsElement = Me.moduleElement6
        Me.summaryElement = Me.moduleElement7
        Me.exportElement = Me.moduleElement8
        Me.totalsElement = Me.moduleElement9
        Me.recordsElement = Me.moduleElement10
        Me.alternateElement = Me.moduleElement11
        Me.datedElement = Me.moduleElement12
        Me.archiveElement = Me.moduleElement13
        Me.modeElement = Me.moduleElement14
        Me.stateElement = Me.moduleElement15
        Me.dataSourceElement = Me.moduleElement16
        Me.groupsGrid = Me.NewContentGrid(Me.groupsElement)
        Me.filtersGrid = Me.NewContentGrid(Me.filtersElement)
        Me.lookupGrid = Me.NewContentGrid(Me.lookupElement)
        Me.sortsGrid = Me.NewContentGrid(Me.sortsElement)
        Me.columnsGrid = Me.NewContentGrid(Me.columnsElement)
        Me.summaryGrid = Me.NewContentGrid(Me.summaryElement)
        Me.exportGrid = Me.NewContentGrid(Me.exportElement)
        Me.totalsGrid = Me.NewContentGrid(Me.totalsElement)
        Me.recordsGrid = Me.NewContentGrid(Me.recordsElement)
        Me.alternateGrid = Me.NewContentGrid(Me.alternateElement)
        Me.datedGrid = Me.NewContentGrid(Me.datedElement)
        Me.archiveGrid = Me.NewContentGrid(Me.archiveElement)
        Me.modeGrid = Me.NewContentGrid(Me.modeElement)
        Me.stateGrid = Me.NewContentGrid(Me.stateElement)
        Me.verticalGrid = New DevExpress.XtraVerticalGrid.VGridControl() With {.Dock = DockStyle.Fill}
        Me.verticalElement.ContentContainer = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.verticalElement.ContentContainer.Controls.Add(Me.verticalGrid)
        Me.exportLookup = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.exportResultGrid = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.exportGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.exportLookup, Me.exportResultGrid})
        Me.recordsView = CType(Me.recordsGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.printView = CType(Me.datedGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.previewSourceView = CType(Me.archiveGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.savedView = CType(Me.modeGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.documentHost = New DevExpress.XtraEditors.PanelControl() With {.Dock = DockStyle.Fill}
        Me.documentTabs = New DevExpress.XtraTab.XtraTabControl() With {.Dock = DockStyle.Fill}
        Me.documentHost.Controls.Add(Me.documentTabs)
        Me.contextMenu = New DevExpress.XtraBars.PopupMenu(Me.menuBarManager)
        Me.itemPopupMenu = Me.ActionsPopupMenu
        Me.gridContextMenu = Me.ActionsPopupMenu
        Me.actionsSubMenu = Me.ReportsSubItem
        Me.reportGrid = Me.MainGrid
        Me.printResultGrid = Me.datedGrid
        Me.previewResultGrid = Me.archiveGrid
        Me.reportGridView = Me.mainView
        Me.masterGridView = Me.mainView
        Me.ownerView = Me.mainView
        Me.primaryAccessTarget = Me.mainView
        Me.secondaryAccessTarget = Me.DetailView
        Me.DetailGridView = Me.DetailView
        Me.modeRadioGroup = Me.MainDockPanel
        Me.DocDonHang = Me.MainDockPanel
        Me.targetEdit = Me.mainDockManager
        Me.AccordionControl = Me.mainAccordion
        Me.MainGrid.ContextMenuStrip = Me.dockPanelsMenu
        Me.mainAccordion.ContextMenuStrip = Me.optionsMenu
        Me.Controls.Add(Me.mainAccordion)
        Me.Controls.Add(Me.MainDockPanel)
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        AddHandler Me.Load, AddressOf Me.RestoreDockLayout
        AddHandler Me.Load, AddressOf Me.RunSelectedAction
        AddHandler Me.FormClosing, AddressOf Me.SaveReportOnClose
        AddHandler Me.PreviewKeyDown, AddressOf Me.HandleKeyPreview
        AddHandler Me.Activated, AddressOf Me.HandleFormActivated
        AddHandler Me.Resize, AddressOf Me.OnFormResized
        AddHandler Me.selectorEdit.EditValueChanged, AddressOf Me.BuildReportIfPending
        AddHandler Me.mainAccordion.ElementClick, AddressOf Me.OnAccordionElementClick
        AddHandler Me.mainAccordion.ExpandStateChanged, AddressOf Me.OnAccordionExpandStateChanged
        AddHandler Me.mainDockManager.VisibilityChanged, AddressOf Me.OnDockPanelVisibilityChanged
        AddHandler Me.mainDockManager.EndSizing, AddressOf Me.OnDockPanelSizeChanged
        AddHandler Me.MainDockPanel.CustomButtonClick, AddressOf Me.OnDockButtonClick
        AddHandler Me.CmdYazdir.Click, AddressOf Me.OnPrintButtonClick
        AddHandler Me.mainView.PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
        AddHandler Me.mainView.DoubleClick, AddressOf Me.OnMainViewDoubleClick
        AddHandler Me.DetailView.DoubleClick, AddressOf Me.OnDetailViewDoubleClick
        AddHandler Me.recordsView.DoubleClick, AddressOf Me.OnRecordsViewDoubleClick
        AddHandler Me.savedView.DoubleClick, AddressOf Me.OnSavedViewDoubleClick
        AddHandler Me.printView.DoubleClick, AddressOf Me.OnPrintViewDoubleClick
        AddHandler Me.previewSourceView.DoubleClick, AddressOf Me.OnPreviewSourceViewDoubleClick
        AddHandler Me.primaryBarItem.ItemClick, AddressOf Me.OnNewClick
        AddHandler Me.secondaryBarItem.ItemClick, AddressOf Me.OnEditClick
        AddHandler Me.menuOption1.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget1.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption2.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget2.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption3.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget3.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption4.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget4.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption5.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget5.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption6.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget6.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption7.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget7.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption8.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget8.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption9.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget9.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption10.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget10.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption11.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget11.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption12.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget12.Click, AddressOf Me.OnMenuItemClick
        AddHandler Me.menuOption13.Click, AddressOf Me.OnMenuItemClick2
        AddHandler Me.menuTarget13.Click, AddressOf Me.OnMenuItemClick
    End Sub

    Private Function NewContentGrid(element As DevExpress.XtraBars.Navigation.AccordionControlElement) As DevExpress.XtraGrid.GridControl
        Dim grid As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        element.ContentContainer = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        element.ContentContainer.Controls.Add(grid)
        Return grid
    End Function
End Class
