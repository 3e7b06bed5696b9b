Imports DevExpress.XtraBars

Friend NotInheritable Class Willow
    Friend Shared Function Create() As BarEditItem
        Return New BarEditItem()
    End Function
End Class
