' Stands in for DevExpress: DevExpress.Utils.KeyShortcut and ToolTipAnchor.
Namespace DevExpress.Utils
    Public Class KeyShortcut
        Public Sub New(key As Keys)
        End Sub
    End Class
    Public Enum ToolTipAnchor
        [Default]
        Cursor
        [Object]
    End Enum
End Namespace
