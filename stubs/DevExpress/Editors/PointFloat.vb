' Stands in for DevExpress: DevExpress.Utils.PointFloat.
Namespace DevExpress.Utils
    Public Structure PointFloat
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure
End Namespace
