' Declares the controls and state of a DevExpress form whose layout is made by the designer. It
' has a filter panel with two date editors and list and print buttons, a grid panel with a grid
' and its view, and a bar manager that hosts option and document submenus, a context popup and a
' radial menu. Every control field is declared WithEvents, so event handlers in other parts of
' this partial class can attach through Handles clauses. Four private fields hold the form's own
' state.
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Assigning a new instance to a WithEvents field detaches the Handles-bound handlers from the
    ''' old control and reattaches them to the new one.
    ''' </summary>
    Friend WithEvents _filterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _gridGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _printButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The start and end editors are separate, and no rule that the start comes before the end is
    ''' enforced in these declarations.
    ''' </summary>
    Friend WithEvents _endDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _listButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _dateRangeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _startDateEdit As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' A BarManager places its bars in dock controls on the form's edges, which is why four dock
    ''' controls are declared with it.
    ''' </summary>
    Friend WithEvents _barManager As DevExpress.XtraBars.BarManager
    Friend WithEvents _topDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _bottomDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _leftDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _rightDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _optionsSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents _tableOptionsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _columnOptionsItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ydsSubMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents _showBuildingItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _updateBuildingItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _contractorItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _handoverReportItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _coordinatesItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _completionRequestItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _permitTransferItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _readyConcreteItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _historyItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _levelEntitlementItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _monthlyLevelItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _printBuildingItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _printContractItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _printGuaranteeItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _documentSubMenu As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A BarEditItem shows its editor through a repository item such as the search lookup declared
    ''' next.
    ''' </summary>
    Friend WithEvents _otherTemplatesItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositorySearchLookUp As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _lookUpGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _cellEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _contextMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents _quickRadialMenu As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents _buildingViewMenuItem As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These fields are private, so only code in this class can change them; until assigned, the
    ''' integers are 0 and the strings are Nothing.
    ''' </summary>
    Private _selectedId As Integer
    Private _currentStep As Integer
    Private _dataSourceName As String
    Private _exportPath As String
End Class
