' Stands in for DevExpress.XtraGrid: the option and appearance sets of grid views and columns (plain properties).
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property RowAutoHeight As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property AllowCellMerge As Boolean
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property EditorShowMode As DevExpress.Utils.EditorShowMode
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property InvertSelection As Boolean
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property AllowFindPanel As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property EnableAppearanceOddRow As Boolean
    End Class

    Public Class GridOptionsLayout
        Public Property LayoutVersion As String = ""
        Public ReadOnly Property Columns As New OptionsColumnLayout()
    End Class

    Public Class OptionsColumnLayout
        Public Property StoreAllOptions As Boolean
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowMerge As DefaultBoolean
        Public Property ShowInCustomizationForm As Boolean = True
    End Class
End Namespace
