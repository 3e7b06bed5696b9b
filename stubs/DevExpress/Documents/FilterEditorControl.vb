' Stands in for DevExpress: DevExpress.DataAccess.UI.FilterEditorControl and its DevExpress.XtraFilterEditor view setting; a plain control that keeps its settings.
Namespace DevExpress.XtraFilterEditor
    Public Enum FilterEditorActiveView
        Visual
        Text
    End Enum
End Namespace

Namespace DevExpress.DataAccess.UI
    Public Class FilterEditorControl
        Inherits UserControl
        Public Property ActiveView As XtraFilterEditor.FilterEditorActiveView
        Public Property AppearanceEmptyValueColor As Color
        Public Property AppearanceFieldNameColor As Color
        Public Property AppearanceGroupOperatorColor As Color
        Public Property AppearanceOperatorColor As Color
        Public Property AppearanceValueColor As Color
        Public Property SourceControl As Object
        Public Property UseMenuForOperandsAndOperators As Boolean
    End Class
End Namespace
