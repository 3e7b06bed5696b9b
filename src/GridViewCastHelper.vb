Friend NotInheritable Class GridViewCastHelper
    Public Shared Function Cast(value As Object) As DevExpress.XtraGrid.Views.Grid.GridView
        Return DirectCast(value, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function
End Class
