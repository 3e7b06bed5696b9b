' Stands in for DevExpress: DevExpress.Utils enums.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
End Namespace
Namespace DevExpress.Utils
    Public Enum GroupStyle
        [Default]
        Title
        Light
        Card
        Inherited
    End Enum
End Namespace
