Imports DevExpress.XtraBars

Friend NotInheritable Class Talon
    Friend Shared Sub Apply(item As BarItem, hint As String)
        item.Hint = hint
    End Sub
    Friend Shared Sub SetHint(item As BarItem, hint As String)
        item.Hint = hint
    End Sub
End Class
