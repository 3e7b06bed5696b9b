' Declares the form's shared controls: a tab control with fourteen pages, reusable repository
' editors, and a vertical property grid with one category row and four editor rows. Every field is
' Friend WithEvents, so code in the assembly can reach them and the class can bind their events
' through Handles clauses. Each field starts as Nothing until a control is assigned.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid

Partial Public NotInheritable Class GridEditForm
	Inherits DevExpress.XtraEditors.XtraForm

#Region "Atribut Umum Form"

	''' <summary>
	''' Reassigning a WithEvents field moves its Handles-bound handlers from the old control to the
	''' new one.
	''' </summary>
	Friend WithEvents MainTabs As XtraTabControl
	Friend WithEvents FirstTabPage As XtraTabPage
	Friend WithEvents SecondTabPage As XtraTabPage
	Friend WithEvents ThirdTabPage As XtraTabPage
	Friend WithEvents FourthTabPage As XtraTabPage
	Friend WithEvents FifthTabPage As XtraTabPage
	Friend WithEvents SixthTabPage As XtraTabPage
	Friend WithEvents SeventhTabPage As XtraTabPage
	Friend WithEvents EighthTabPage As XtraTabPage
	Friend WithEvents NinthTabPage As XtraTabPage
	Friend WithEvents TenthTabPage As XtraTabPage
	Friend WithEvents EleventhTabPage As XtraTabPage
	Friend WithEvents TwelfthTabPage As XtraTabPage
	Friend WithEvents ThirteenthTabPage As XtraTabPage
	Friend WithEvents FourteenthTabPage As XtraTabPage
	''' <summary>
	''' Repository items are editor templates that grid columns or rows can share across many cells.
	''' </summary>
	Friend WithEvents MemoEditorRepository As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
	Friend WithEvents FirstComboBoxRepository As RepositoryItemComboBox
	Friend WithEvents SecondComboBoxRepository2 As RepositoryItemComboBox
	Friend WithEvents ThirdComboBoxRepository As RepositoryItemComboBox
	Friend WithEvents TextEditRepository2 As RepositoryItemTextEdit
	Friend WithEvents CheckEditRepository As RepositoryItemCheckEdit
	''' <summary>
	''' VGridControl lays fields out as rows, so each EditorRow below is one field, not one record.
	''' </summary>
	Friend WithEvents PropertyGrid As VGridControl
	Friend WithEvents GroupCategoryRow As CategoryRow
	Friend WithEvents FirstEditorRow2 As EditorRow
	Friend WithEvents SecondEditorRow2 As EditorRow
	Friend WithEvents ThirdEditorRow2 As EditorRow
	Friend WithEvents FourthEditorRow As EditorRow
#End Region

End Class
