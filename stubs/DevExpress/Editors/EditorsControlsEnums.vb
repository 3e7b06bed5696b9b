' Stands in for DevExpress: DevExpress.XtraEditors.Controls enums.
Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum
    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum
    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        Ok
        Plus
        Minus
        Undo
        Redo
        Delete
        Ellipsis
        Combo
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        DropDown
        Clear
        Search
        Separator
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum
End Namespace
Namespace DevExpress.XtraEditors.Controls
    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum
End Namespace
