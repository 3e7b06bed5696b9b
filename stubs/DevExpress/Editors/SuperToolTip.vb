' Stands in for DevExpress: DevExpress.Utils.SuperToolTip and its items.
Namespace DevExpress.Utils
    Public Class BaseToolTipItem
    End Class
    Public Class ToolTipItemImageOptions
        Public Property Image As Image
    End Class
    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
        Public ReadOnly Property ImageOptions As New ToolTipItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class
    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)()
    End Class
End Namespace
