Imports DevExpress.XtraBars

Friend NotInheritable Class TypeHolder124
    Friend Shared Function Invoke(item As BarItem) As String
        Return item.Caption
    End Function
End Class
